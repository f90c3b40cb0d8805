<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOccupantsTH
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
        Me.MdiParent = My.Forms.MDIDGI
        My.Forms.MDIDGI.Show()
    End Sub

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
    Public WithEvents codk3 As System.Windows.Forms.TextBox
    Public WithEvents NbTV As System.Windows.Forms.TextBox
    Public WithEvents DegTVretenu As System.Windows.Forms.TextBox
    Public WithEvents QTVretenu As System.Windows.Forms.TextBox
    Public WithEvents DegTV As System.Windows.Forms.TextBox
    Public WithEvents MerTV As System.Windows.Forms.TextBox
    Public WithEvents LNPlafEff As System.Windows.Forms.TextBox
    Public WithEvents LNRedABT As System.Windows.Forms.TextBox
    Public WithEvents LNRedTx As System.Windows.Forms.TextBox
    Public WithEvents LNPlafTheo As System.Windows.Forms.TextBox
    Public WithEvents LNCotisPlaf As System.Windows.Forms.TextBox
    Public WithEvents LFRedTX As System.Windows.Forms.TextBox
    Public WithEvents LFPlafTheo As System.Windows.Forms.TextBox
    Public WithEvents LFCotisPlaf As System.Windows.Forms.TextBox
    Public WithEvents nbOccupants As System.Windows.Forms.TextBox
    Public WithEvents codeExo As System.Windows.Forms.TextBox
    Public WithEvents cohab As System.Windows.Forms.TextBox
    Public WithEvents annee1 As System.Windows.Forms.TextBox
    Public WithEvents annee2 As System.Windows.Forms.TextBox
    Public WithEvents annee3 As System.Windows.Forms.TextBox
    Public WithEvents annee4 As System.Windows.Forms.TextBox
    Public WithEvents PartR1 As System.Windows.Forms.TextBox
    Public WithEvents PartR2 As System.Windows.Forms.TextBox
    Public WithEvents PartR3 As System.Windows.Forms.TextBox
    Public WithEvents PartR4 As System.Windows.Forms.TextBox
    Public WithEvents RFR1 As System.Windows.Forms.TextBox
    Public WithEvents RFR2 As System.Windows.Forms.TextBox
    Public WithEvents RFR3 As System.Windows.Forms.TextBox
    Public WithEvents RFR4 As System.Windows.Forms.TextBox
    Public WithEvents nataff1 As System.Windows.Forms.TextBox
    Public WithEvents nataff2 As System.Windows.Forms.TextBox
    Public WithEvents nataff3 As System.Windows.Forms.TextBox
    Public WithEvents nataff4 As System.Windows.Forms.TextBox
    Public WithEvents designation4 As System.Windows.Forms.TextBox
    Public WithEvents designation3 As System.Windows.Forms.TextBox
    Public WithEvents designation2 As System.Windows.Forms.TextBox
    Public WithEvents designation1 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _Label1_19 As System.Windows.Forms.Label
    Public WithEvents _Label1_35 As System.Windows.Forms.Label
    Public WithEvents _Label1_34 As System.Windows.Forms.Label
    Public WithEvents _Label1_28 As System.Windows.Forms.Label
    Public WithEvents _Label1_32 As System.Windows.Forms.Label
    Public WithEvents _Label1_25 As System.Windows.Forms.Label
    Public WithEvents _Label1_24 As System.Windows.Forms.Label
    Public WithEvents _Label1_23 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _lbl_codeexo_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Label1_22 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents _Label1_21 As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents _Label1_27 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Label1_33 As System.Windows.Forms.Label
    Public WithEvents _Label1_26 As System.Windows.Forms.Label
    Public WithEvents _Label1_30 As System.Windows.Forms.Label
    Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lbl_codeexo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.codk3 = New System.Windows.Forms.TextBox
        Me.NbTV = New System.Windows.Forms.TextBox
        Me.DegTVretenu = New System.Windows.Forms.TextBox
        Me.QTVretenu = New System.Windows.Forms.TextBox
        Me.DegTV = New System.Windows.Forms.TextBox
        Me.MerTV = New System.Windows.Forms.TextBox
        Me.LNPlafEff = New System.Windows.Forms.TextBox
        Me.LNRedABT = New System.Windows.Forms.TextBox
        Me.LNRedTx = New System.Windows.Forms.TextBox
        Me.LNPlafTheo = New System.Windows.Forms.TextBox
        Me.LNCotisPlaf = New System.Windows.Forms.TextBox
        Me.LFRedTX = New System.Windows.Forms.TextBox
        Me.LFPlafTheo = New System.Windows.Forms.TextBox
        Me.LFCotisPlaf = New System.Windows.Forms.TextBox
        Me.nbOccupants = New System.Windows.Forms.TextBox
        Me.codeExo = New System.Windows.Forms.TextBox
        Me.cohab = New System.Windows.Forms.TextBox
        Me.annee1 = New System.Windows.Forms.TextBox
        Me.annee2 = New System.Windows.Forms.TextBox
        Me.annee3 = New System.Windows.Forms.TextBox
        Me.annee4 = New System.Windows.Forms.TextBox
        Me.PartR1 = New System.Windows.Forms.TextBox
        Me.PartR2 = New System.Windows.Forms.TextBox
        Me.PartR3 = New System.Windows.Forms.TextBox
        Me.PartR4 = New System.Windows.Forms.TextBox
        Me.RFR1 = New System.Windows.Forms.TextBox
        Me.RFR2 = New System.Windows.Forms.TextBox
        Me.RFR3 = New System.Windows.Forms.TextBox
        Me.RFR4 = New System.Windows.Forms.TextBox
        Me.nataff1 = New System.Windows.Forms.TextBox
        Me.nataff2 = New System.Windows.Forms.TextBox
        Me.nataff3 = New System.Windows.Forms.TextBox
        Me.nataff4 = New System.Windows.Forms.TextBox
        Me.designation4 = New System.Windows.Forms.TextBox
        Me.designation3 = New System.Windows.Forms.TextBox
        Me.designation2 = New System.Windows.Forms.TextBox
        Me.designation1 = New System.Windows.Forms.TextBox
        Me._Label1_19 = New System.Windows.Forms.Label
        Me._Label1_35 = New System.Windows.Forms.Label
        Me._Label1_34 = New System.Windows.Forms.Label
        Me._Label1_28 = New System.Windows.Forms.Label
        Me._Label1_32 = New System.Windows.Forms.Label
        Me._Label1_25 = New System.Windows.Forms.Label
        Me._Label1_24 = New System.Windows.Forms.Label
        Me._Label1_23 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._lbl_codeexo_14 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_22 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me._Label1_18 = New System.Windows.Forms.Label
        Me._Label1_27 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_33 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Label1_30 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl_codeexo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_codeexo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(1088, 610)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(161, 29)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "  Code abatt."
        Me.ToolTip1.SetToolTip(Me.Label14, "Code abattement")
        Me.Label14.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_2, Me._Surface_3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1264, 880)
        Me.ShapeContainer1.TabIndex = 74
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(321, 21)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(122, 110)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(5, 21)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(315, 110)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(5, 176)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(630, 139)
        Me._Surface_2.Visible = False
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(13, 573)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(630, 70)
        '
        'codk3
        '
        Me.codk3.AcceptsReturn = True
        Me.codk3.BackColor = System.Drawing.SystemColors.Window
        Me.codk3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codk3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codk3.Location = New System.Drawing.Point(1195, 620)
        Me.codk3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.codk3.MaxLength = 0
        Me.codk3.Name = "codk3"
        Me.codk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codk3.Size = New System.Drawing.Size(44, 22)
        Me.codk3.TabIndex = 72
        Me.codk3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.codk3.Visible = False
        '
        'NbTV
        '
        Me.NbTV.AcceptsReturn = True
        Me.NbTV.BackColor = System.Drawing.SystemColors.Window
        Me.NbTV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NbTV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NbTV.Location = New System.Drawing.Point(709, 709)
        Me.NbTV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NbTV.MaxLength = 0
        Me.NbTV.Name = "NbTV"
        Me.NbTV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NbTV.Size = New System.Drawing.Size(81, 22)
        Me.NbTV.TabIndex = 70
        Me.NbTV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NbTV.Visible = False
        '
        'DegTVretenu
        '
        Me.DegTVretenu.AcceptsReturn = True
        Me.DegTVretenu.BackColor = System.Drawing.SystemColors.Window
        Me.DegTVretenu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DegTVretenu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DegTVretenu.Location = New System.Drawing.Point(709, 766)
        Me.DegTVretenu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DegTVretenu.MaxLength = 0
        Me.DegTVretenu.Name = "DegTVretenu"
        Me.DegTVretenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DegTVretenu.Size = New System.Drawing.Size(81, 22)
        Me.DegTVretenu.TabIndex = 69
        Me.DegTVretenu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DegTVretenu.Visible = False
        '
        'QTVretenu
        '
        Me.QTVretenu.AcceptsReturn = True
        Me.QTVretenu.BackColor = System.Drawing.SystemColors.Window
        Me.QTVretenu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QTVretenu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.QTVretenu.Location = New System.Drawing.Point(709, 737)
        Me.QTVretenu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.QTVretenu.MaxLength = 0
        Me.QTVretenu.Name = "QTVretenu"
        Me.QTVretenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QTVretenu.Size = New System.Drawing.Size(81, 22)
        Me.QTVretenu.TabIndex = 68
        Me.QTVretenu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QTVretenu.Visible = False
        '
        'DegTV
        '
        Me.DegTV.AcceptsReturn = True
        Me.DegTV.BackColor = System.Drawing.SystemColors.Window
        Me.DegTV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DegTV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DegTV.Location = New System.Drawing.Point(297, 766)
        Me.DegTV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DegTV.MaxLength = 0
        Me.DegTV.Name = "DegTV"
        Me.DegTV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DegTV.Size = New System.Drawing.Size(81, 22)
        Me.DegTV.TabIndex = 67
        Me.DegTV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DegTV.Visible = False
        '
        'MerTV
        '
        Me.MerTV.AcceptsReturn = True
        Me.MerTV.BackColor = System.Drawing.SystemColors.Window
        Me.MerTV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MerTV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MerTV.Location = New System.Drawing.Point(297, 736)
        Me.MerTV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MerTV.MaxLength = 0
        Me.MerTV.Name = "MerTV"
        Me.MerTV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MerTV.Size = New System.Drawing.Size(81, 22)
        Me.MerTV.TabIndex = 66
        Me.MerTV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MerTV.Visible = False
        '
        'LNPlafEff
        '
        Me.LNPlafEff.AcceptsReturn = True
        Me.LNPlafEff.BackColor = System.Drawing.SystemColors.Window
        Me.LNPlafEff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNPlafEff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNPlafEff.Location = New System.Drawing.Point(483, 362)
        Me.LNPlafEff.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LNPlafEff.MaxLength = 0
        Me.LNPlafEff.Name = "LNPlafEff"
        Me.LNPlafEff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNPlafEff.Size = New System.Drawing.Size(81, 22)
        Me.LNPlafEff.TabIndex = 57
        Me.LNPlafEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LNPlafEff.Visible = False
        '
        'LNRedABT
        '
        Me.LNRedABT.AcceptsReturn = True
        Me.LNRedABT.BackColor = System.Drawing.SystemColors.Window
        Me.LNRedABT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNRedABT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNRedABT.Location = New System.Drawing.Point(483, 332)
        Me.LNRedABT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LNRedABT.MaxLength = 0
        Me.LNRedABT.Name = "LNRedABT"
        Me.LNRedABT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNRedABT.Size = New System.Drawing.Size(81, 22)
        Me.LNRedABT.TabIndex = 47
        Me.LNRedABT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LNRedABT.Visible = False
        '
        'LNRedTx
        '
        Me.LNRedTx.AcceptsReturn = True
        Me.LNRedTx.BackColor = System.Drawing.SystemColors.Window
        Me.LNRedTx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNRedTx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNRedTx.Location = New System.Drawing.Point(483, 305)
        Me.LNRedTx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LNRedTx.MaxLength = 0
        Me.LNRedTx.Name = "LNRedTx"
        Me.LNRedTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNRedTx.Size = New System.Drawing.Size(81, 22)
        Me.LNRedTx.TabIndex = 46
        Me.LNRedTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LNRedTx.Visible = False
        '
        'LNPlafTheo
        '
        Me.LNPlafTheo.AcceptsReturn = True
        Me.LNPlafTheo.BackColor = System.Drawing.SystemColors.Window
        Me.LNPlafTheo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNPlafTheo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNPlafTheo.Location = New System.Drawing.Point(483, 277)
        Me.LNPlafTheo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LNPlafTheo.MaxLength = 0
        Me.LNPlafTheo.Name = "LNPlafTheo"
        Me.LNPlafTheo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNPlafTheo.Size = New System.Drawing.Size(81, 22)
        Me.LNPlafTheo.TabIndex = 45
        Me.LNPlafTheo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LNPlafTheo.Visible = False
        '
        'LNCotisPlaf
        '
        Me.LNCotisPlaf.AcceptsReturn = True
        Me.LNCotisPlaf.BackColor = System.Drawing.SystemColors.Window
        Me.LNCotisPlaf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNCotisPlaf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNCotisPlaf.Location = New System.Drawing.Point(483, 249)
        Me.LNCotisPlaf.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LNCotisPlaf.MaxLength = 0
        Me.LNCotisPlaf.Name = "LNCotisPlaf"
        Me.LNCotisPlaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNCotisPlaf.Size = New System.Drawing.Size(81, 22)
        Me.LNCotisPlaf.TabIndex = 44
        Me.LNCotisPlaf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LNCotisPlaf.Visible = False
        '
        'LFRedTX
        '
        Me.LFRedTX.AcceptsReturn = True
        Me.LFRedTX.BackColor = System.Drawing.SystemColors.Window
        Me.LFRedTX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LFRedTX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LFRedTX.Location = New System.Drawing.Point(696, 306)
        Me.LFRedTX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LFRedTX.MaxLength = 0
        Me.LFRedTX.Name = "LFRedTX"
        Me.LFRedTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LFRedTX.Size = New System.Drawing.Size(81, 22)
        Me.LFRedTX.TabIndex = 43
        Me.LFRedTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LFRedTX.Visible = False
        '
        'LFPlafTheo
        '
        Me.LFPlafTheo.AcceptsReturn = True
        Me.LFPlafTheo.BackColor = System.Drawing.SystemColors.Window
        Me.LFPlafTheo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LFPlafTheo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LFPlafTheo.Location = New System.Drawing.Point(696, 278)
        Me.LFPlafTheo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LFPlafTheo.MaxLength = 0
        Me.LFPlafTheo.Name = "LFPlafTheo"
        Me.LFPlafTheo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LFPlafTheo.Size = New System.Drawing.Size(81, 22)
        Me.LFPlafTheo.TabIndex = 42
        Me.LFPlafTheo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LFPlafTheo.Visible = False
        '
        'LFCotisPlaf
        '
        Me.LFCotisPlaf.AcceptsReturn = True
        Me.LFCotisPlaf.BackColor = System.Drawing.SystemColors.Window
        Me.LFCotisPlaf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LFCotisPlaf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LFCotisPlaf.Location = New System.Drawing.Point(696, 250)
        Me.LFCotisPlaf.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LFCotisPlaf.MaxLength = 0
        Me.LFCotisPlaf.Name = "LFCotisPlaf"
        Me.LFCotisPlaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LFCotisPlaf.Size = New System.Drawing.Size(81, 22)
        Me.LFCotisPlaf.TabIndex = 41
        Me.LFCotisPlaf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LFCotisPlaf.Visible = False
        '
        'nbOccupants
        '
        Me.nbOccupants.AcceptsReturn = True
        Me.nbOccupants.BackColor = System.Drawing.SystemColors.Window
        Me.nbOccupants.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbOccupants.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbOccupants.Location = New System.Drawing.Point(541, 130)
        Me.nbOccupants.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nbOccupants.MaxLength = 0
        Me.nbOccupants.Name = "nbOccupants"
        Me.nbOccupants.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbOccupants.Size = New System.Drawing.Size(44, 22)
        Me.nbOccupants.TabIndex = 36
        Me.nbOccupants.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'codeExo
        '
        Me.codeExo.AcceptsReturn = True
        Me.codeExo.BackColor = System.Drawing.SystemColors.Window
        Me.codeExo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codeExo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codeExo.Location = New System.Drawing.Point(541, 89)
        Me.codeExo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.codeExo.MaxLength = 0
        Me.codeExo.Name = "codeExo"
        Me.codeExo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codeExo.Size = New System.Drawing.Size(44, 22)
        Me.codeExo.TabIndex = 34
        Me.codeExo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cohab
        '
        Me.cohab.AcceptsReturn = True
        Me.cohab.BackColor = System.Drawing.SystemColors.Window
        Me.cohab.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cohab.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cohab.Location = New System.Drawing.Point(979, 619)
        Me.cohab.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cohab.MaxLength = 0
        Me.cohab.Name = "cohab"
        Me.cohab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cohab.Size = New System.Drawing.Size(44, 22)
        Me.cohab.TabIndex = 32
        Me.cohab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cohab.Visible = False
        '
        'annee1
        '
        Me.annee1.AcceptsReturn = True
        Me.annee1.BackColor = System.Drawing.SystemColors.Window
        Me.annee1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.annee1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.annee1.Location = New System.Drawing.Point(1163, 720)
        Me.annee1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.annee1.MaxLength = 0
        Me.annee1.Name = "annee1"
        Me.annee1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.annee1.Size = New System.Drawing.Size(43, 22)
        Me.annee1.TabIndex = 30
        Me.annee1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.annee1.Visible = False
        '
        'annee2
        '
        Me.annee2.AcceptsReturn = True
        Me.annee2.BackColor = System.Drawing.SystemColors.Window
        Me.annee2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.annee2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.annee2.Location = New System.Drawing.Point(1163, 748)
        Me.annee2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.annee2.MaxLength = 0
        Me.annee2.Name = "annee2"
        Me.annee2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.annee2.Size = New System.Drawing.Size(43, 22)
        Me.annee2.TabIndex = 29
        Me.annee2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.annee2.Visible = False
        '
        'annee3
        '
        Me.annee3.AcceptsReturn = True
        Me.annee3.BackColor = System.Drawing.SystemColors.Window
        Me.annee3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.annee3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.annee3.Location = New System.Drawing.Point(1163, 777)
        Me.annee3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.annee3.MaxLength = 0
        Me.annee3.Name = "annee3"
        Me.annee3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.annee3.Size = New System.Drawing.Size(43, 22)
        Me.annee3.TabIndex = 28
        Me.annee3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.annee3.Visible = False
        '
        'annee4
        '
        Me.annee4.AcceptsReturn = True
        Me.annee4.BackColor = System.Drawing.SystemColors.Window
        Me.annee4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.annee4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.annee4.Location = New System.Drawing.Point(1163, 805)
        Me.annee4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.annee4.MaxLength = 0
        Me.annee4.Name = "annee4"
        Me.annee4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.annee4.Size = New System.Drawing.Size(43, 22)
        Me.annee4.TabIndex = 27
        Me.annee4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.annee4.Visible = False
        '
        'PartR1
        '
        Me.PartR1.AcceptsReturn = True
        Me.PartR1.BackColor = System.Drawing.SystemColors.Window
        Me.PartR1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PartR1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PartR1.Location = New System.Drawing.Point(1064, 720)
        Me.PartR1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PartR1.MaxLength = 0
        Me.PartR1.Name = "PartR1"
        Me.PartR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartR1.Size = New System.Drawing.Size(84, 22)
        Me.PartR1.TabIndex = 26
        Me.PartR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PartR1.Visible = False
        '
        'PartR2
        '
        Me.PartR2.AcceptsReturn = True
        Me.PartR2.BackColor = System.Drawing.SystemColors.Window
        Me.PartR2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PartR2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PartR2.Location = New System.Drawing.Point(1064, 748)
        Me.PartR2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PartR2.MaxLength = 0
        Me.PartR2.Name = "PartR2"
        Me.PartR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartR2.Size = New System.Drawing.Size(84, 22)
        Me.PartR2.TabIndex = 25
        Me.PartR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PartR2.Visible = False
        '
        'PartR3
        '
        Me.PartR3.AcceptsReturn = True
        Me.PartR3.BackColor = System.Drawing.SystemColors.Window
        Me.PartR3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PartR3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PartR3.Location = New System.Drawing.Point(1064, 777)
        Me.PartR3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PartR3.MaxLength = 0
        Me.PartR3.Name = "PartR3"
        Me.PartR3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartR3.Size = New System.Drawing.Size(84, 22)
        Me.PartR3.TabIndex = 24
        Me.PartR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PartR3.Visible = False
        '
        'PartR4
        '
        Me.PartR4.AcceptsReturn = True
        Me.PartR4.BackColor = System.Drawing.SystemColors.Window
        Me.PartR4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PartR4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PartR4.Location = New System.Drawing.Point(1064, 805)
        Me.PartR4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PartR4.MaxLength = 0
        Me.PartR4.Name = "PartR4"
        Me.PartR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartR4.Size = New System.Drawing.Size(84, 22)
        Me.PartR4.TabIndex = 23
        Me.PartR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PartR4.Visible = False
        '
        'RFR1
        '
        Me.RFR1.AcceptsReturn = True
        Me.RFR1.BackColor = System.Drawing.SystemColors.Window
        Me.RFR1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RFR1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RFR1.Location = New System.Drawing.Point(967, 720)
        Me.RFR1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RFR1.MaxLength = 0
        Me.RFR1.Name = "RFR1"
        Me.RFR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RFR1.Size = New System.Drawing.Size(84, 22)
        Me.RFR1.TabIndex = 22
        Me.RFR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RFR1.Visible = False
        '
        'RFR2
        '
        Me.RFR2.AcceptsReturn = True
        Me.RFR2.BackColor = System.Drawing.SystemColors.Window
        Me.RFR2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RFR2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RFR2.Location = New System.Drawing.Point(967, 748)
        Me.RFR2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RFR2.MaxLength = 0
        Me.RFR2.Name = "RFR2"
        Me.RFR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RFR2.Size = New System.Drawing.Size(84, 22)
        Me.RFR2.TabIndex = 21
        Me.RFR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RFR2.Visible = False
        '
        'RFR3
        '
        Me.RFR3.AcceptsReturn = True
        Me.RFR3.BackColor = System.Drawing.SystemColors.Window
        Me.RFR3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RFR3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RFR3.Location = New System.Drawing.Point(967, 777)
        Me.RFR3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RFR3.MaxLength = 0
        Me.RFR3.Name = "RFR3"
        Me.RFR3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RFR3.Size = New System.Drawing.Size(84, 22)
        Me.RFR3.TabIndex = 20
        Me.RFR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RFR3.Visible = False
        '
        'RFR4
        '
        Me.RFR4.AcceptsReturn = True
        Me.RFR4.BackColor = System.Drawing.SystemColors.Window
        Me.RFR4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RFR4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RFR4.Location = New System.Drawing.Point(967, 805)
        Me.RFR4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RFR4.MaxLength = 0
        Me.RFR4.Name = "RFR4"
        Me.RFR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RFR4.Size = New System.Drawing.Size(84, 22)
        Me.RFR4.TabIndex = 19
        Me.RFR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RFR4.Visible = False
        '
        'nataff1
        '
        Me.nataff1.AcceptsReturn = True
        Me.nataff1.BackColor = System.Drawing.SystemColors.Window
        Me.nataff1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nataff1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nataff1.Location = New System.Drawing.Point(376, 50)
        Me.nataff1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nataff1.MaximumSize = New System.Drawing.Size(53, 23)
        Me.nataff1.MaxLength = 0
        Me.nataff1.Name = "nataff1"
        Me.nataff1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nataff1.Size = New System.Drawing.Size(43, 22)
        Me.nataff1.TabIndex = 18
        Me.nataff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nataff2
        '
        Me.nataff2.AcceptsReturn = True
        Me.nataff2.BackColor = System.Drawing.SystemColors.Window
        Me.nataff2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nataff2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nataff2.Location = New System.Drawing.Point(376, 79)
        Me.nataff2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nataff2.MaximumSize = New System.Drawing.Size(53, 23)
        Me.nataff2.MaxLength = 0
        Me.nataff2.Name = "nataff2"
        Me.nataff2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nataff2.Size = New System.Drawing.Size(43, 22)
        Me.nataff2.TabIndex = 17
        Me.nataff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nataff3
        '
        Me.nataff3.AcceptsReturn = True
        Me.nataff3.BackColor = System.Drawing.SystemColors.Window
        Me.nataff3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nataff3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nataff3.Location = New System.Drawing.Point(376, 107)
        Me.nataff3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nataff3.MaximumSize = New System.Drawing.Size(53, 23)
        Me.nataff3.MaxLength = 0
        Me.nataff3.Name = "nataff3"
        Me.nataff3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nataff3.Size = New System.Drawing.Size(43, 22)
        Me.nataff3.TabIndex = 16
        Me.nataff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nataff4
        '
        Me.nataff4.AcceptsReturn = True
        Me.nataff4.BackColor = System.Drawing.SystemColors.Window
        Me.nataff4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nataff4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nataff4.Location = New System.Drawing.Point(376, 136)
        Me.nataff4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nataff4.MaximumSize = New System.Drawing.Size(53, 23)
        Me.nataff4.MaxLength = 0
        Me.nataff4.Name = "nataff4"
        Me.nataff4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nataff4.Size = New System.Drawing.Size(43, 22)
        Me.nataff4.TabIndex = 15
        Me.nataff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'designation4
        '
        Me.designation4.AcceptsReturn = True
        Me.designation4.BackColor = System.Drawing.SystemColors.Window
        Me.designation4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.designation4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.designation4.Location = New System.Drawing.Point(11, 134)
        Me.designation4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.designation4.MaximumSize = New System.Drawing.Size(458, 23)
        Me.designation4.MaxLength = 0
        Me.designation4.Name = "designation4"
        Me.designation4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.designation4.Size = New System.Drawing.Size(348, 22)
        Me.designation4.TabIndex = 14
        '
        'designation3
        '
        Me.designation3.AcceptsReturn = True
        Me.designation3.BackColor = System.Drawing.SystemColors.Window
        Me.designation3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.designation3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.designation3.Location = New System.Drawing.Point(11, 107)
        Me.designation3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.designation3.MaximumSize = New System.Drawing.Size(458, 23)
        Me.designation3.MaxLength = 0
        Me.designation3.Name = "designation3"
        Me.designation3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.designation3.Size = New System.Drawing.Size(348, 22)
        Me.designation3.TabIndex = 13
        '
        'designation2
        '
        Me.designation2.AcceptsReturn = True
        Me.designation2.BackColor = System.Drawing.SystemColors.Window
        Me.designation2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.designation2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.designation2.Location = New System.Drawing.Point(11, 79)
        Me.designation2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.designation2.MaximumSize = New System.Drawing.Size(458, 23)
        Me.designation2.MaxLength = 0
        Me.designation2.Name = "designation2"
        Me.designation2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.designation2.Size = New System.Drawing.Size(348, 22)
        Me.designation2.TabIndex = 12
        '
        'designation1
        '
        Me.designation1.AcceptsReturn = True
        Me.designation1.BackColor = System.Drawing.SystemColors.Window
        Me.designation1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.designation1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.designation1.Location = New System.Drawing.Point(11, 50)
        Me.designation1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.designation1.MaximumSize = New System.Drawing.Size(458, 23)
        Me.designation1.MaxLength = 0
        Me.designation1.Name = "designation1"
        Me.designation1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.designation1.Size = New System.Drawing.Size(348, 22)
        Me.designation1.TabIndex = 11
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(432, 705)
        Me._Label1_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(425, 29)
        Me._Label1_19.TabIndex = 71
        Me._Label1_19.Text = " Nb Ratt influents TV"
        Me._Label1_19.Visible = False
        '
        '_Label1_35
        '
        Me._Label1_35.BackColor = System.Drawing.Color.Transparent
        Me._Label1_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_35, CType(35, Short))
        Me._Label1_35.Location = New System.Drawing.Point(17, 705)
        Me._Label1_35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_35.Name = "_Label1_35"
        Me._Label1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_35.Size = New System.Drawing.Size(415, 29)
        Me._Label1_35.TabIndex = 65
        Me._Label1_35.Text = "CONTRIBUTION-TV"
        Me._Label1_35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_35.Visible = False
        '
        '_Label1_34
        '
        Me._Label1_34.BackColor = System.Drawing.Color.Transparent
        Me._Label1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_34, CType(34, Short))
        Me._Label1_34.Location = New System.Drawing.Point(432, 762)
        Me._Label1_34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_34.Name = "_Label1_34"
        Me._Label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_34.Size = New System.Drawing.Size(425, 29)
        Me._Label1_34.TabIndex = 64
        Me._Label1_34.Text = " Deg-TV-retenu"
        Me._Label1_34.Visible = False
        '
        '_Label1_28
        '
        Me._Label1_28.BackColor = System.Drawing.Color.Transparent
        Me._Label1_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_28, CType(28, Short))
        Me._Label1_28.Location = New System.Drawing.Point(224, 729)
        Me._Label1_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_28.Name = "_Label1_28"
        Me._Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_28.Size = New System.Drawing.Size(201, 57)
        Me._Label1_28.TabIndex = 62
        Me._Label1_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_28.Visible = False
        '
        '_Label1_32
        '
        Me._Label1_32.BackColor = System.Drawing.Color.Transparent
        Me._Label1_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_32, CType(32, Short))
        Me._Label1_32.Location = New System.Drawing.Point(17, 734)
        Me._Label1_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_32.Name = "_Label1_32"
        Me._Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_32.Size = New System.Drawing.Size(415, 29)
        Me._Label1_32.TabIndex = 60
        Me._Label1_32.Text = " Montant TV-MER"
        Me._Label1_32.Visible = False
        '
        '_Label1_25
        '
        Me._Label1_25.BackColor = System.Drawing.Color.Transparent
        Me._Label1_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_25, CType(25, Short))
        Me._Label1_25.Location = New System.Drawing.Point(7, 245)
        Me._Label1_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_25.Name = "_Label1_25"
        Me._Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_25.Size = New System.Drawing.Size(839, 29)
        Me._Label1_25.TabIndex = 55
        Me._Label1_25.Text = " Cotis servant de base au plafonnement (frais inclus)"
        Me._Label1_25.Visible = False
        '
        '_Label1_24
        '
        Me._Label1_24.BackColor = System.Drawing.Color.Transparent
        Me._Label1_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
        Me._Label1_24.Location = New System.Drawing.Point(7, 217)
        Me._Label1_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_24.Size = New System.Drawing.Size(839, 29)
        Me._Label1_24.TabIndex = 54
        Me._Label1_24.Visible = False
        '
        '_Label1_23
        '
        Me._Label1_23.BackColor = System.Drawing.Color.Transparent
        Me._Label1_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
        Me._Label1_23.Location = New System.Drawing.Point(633, 217)
        Me._Label1_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_23.Name = "_Label1_23"
        Me._Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_23.Size = New System.Drawing.Size(213, 171)
        Me._Label1_23.TabIndex = 53
        Me._Label1_23.Text = "Liquidation référence"
        Me._Label1_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_23.Visible = False
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(337, 631)
        Me._Label1_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(508, 18)
        Me._Label1_12.TabIndex = 40
        Me._Label1_12.Text = "+ le 1er rattaché-TH dont RFR <= seuil 1417-I si le nb précédent est nul."
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(337, 614)
        Me._Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(548, 18)
        Me._Label1_11.TabIndex = 39
        Me._Label1_11.Text = "+ nb de rattachés-TH avec RFR > seuil 1417-I, affectés sous le même toit"
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(340, 596)
        Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(713, 18)
        Me._Label1_10.TabIndex = 38
        Me._Label1_10.Text = "Nb de redevables-TH (1 ou 2 taxation conjointe)"
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(209, 596)
        Me._Label1_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(120, 18)
        Me._Label1_14.TabIndex = 37
        Me._Label1_14.Text = "Nb d'occupants = "
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(429, 124)
        Me._Label1_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(161, 36)
        Me._Label1_15.TabIndex = 35
        Me._Label1_15.Text = "  Nb                          occupants "
        '
        '_lbl_codeexo_14
        '
        Me._lbl_codeexo_14.BackColor = System.Drawing.Color.Transparent
        Me._lbl_codeexo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lbl_codeexo_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_codeexo_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_codeexo.SetIndex(Me._lbl_codeexo_14, CType(14, Short))
        Me._lbl_codeexo_14.Location = New System.Drawing.Point(429, 82)
        Me._lbl_codeexo_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_codeexo_14.Name = "_lbl_codeexo_14"
        Me._lbl_codeexo_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_codeexo_14.Size = New System.Drawing.Size(161, 43)
        Me._lbl_codeexo_14.TabIndex = 33
        Me._lbl_codeexo_14.Text = "  Code Exo /              Deg-retenu"
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(867, 615)
        Me._Label1_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(161, 29)
        Me._Label1_16.TabIndex = 31
        Me._Label1_16.Text = "  Cohab"
        Me._Label1_16.Visible = False
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(368, 132)
        Me._Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(58, 29)
        Me._Label1_8.TabIndex = 9
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(960, 695)
        Me._Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(99, 135)
        Me._Label1_7.TabIndex = 8
        Me._Label1_7.Text = "RFR"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_7.Visible = False
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(1059, 695)
        Me._Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(98, 135)
        Me._Label1_6.TabIndex = 7
        Me._Label1_6.Text = "Nb parts"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_6.Visible = False
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(7, 132)
        Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(419, 29)
        Me._Label1_5.TabIndex = 6
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(7, 103)
        Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(362, 29)
        Me._Label1_4.TabIndex = 5
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(1156, 695)
        Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(59, 135)
        Me._Label1_2.TabIndex = 2
        Me._Label1_2.Text = "Année"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_2.Visible = False
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(4, 2)
        Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(849, 22)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "OCCUPANTS TH"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(7, 47)
        Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(362, 29)
        Me._Label1_1.TabIndex = 3
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.Transparent
        Me._Label1_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
        Me._Label1_22.Location = New System.Drawing.Point(7, 273)
        Me._Label1_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.Size = New System.Drawing.Size(839, 29)
        Me._Label1_22.TabIndex = 52
        Me._Label1_22.Text = " Plafonnement théorique"
        Me._Label1_22.Visible = False
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(421, 217)
        Me._Label1_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(213, 171)
        Me._Label1_17.TabIndex = 49
        Me._Label1_17.Text = "Liquidation réelle"
        Me._Label1_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_17.Visible = False
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(7, 302)
        Me._Label1_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(839, 29)
        Me._Label1_21.TabIndex = 51
        Me._Label1_21.Text = " Réduction Tx2000 corrigé (ou Tx2014 à Mayotte)"
        Me._Label1_21.Visible = False
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(7, 358)
        Me._Label1_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(839, 29)
        Me._Label1_18.TabIndex = 56
        Me._Label1_18.Text = " Plafonnement effectif"
        Me._Label1_18.Visible = False
        '
        '_Label1_27
        '
        Me._Label1_27.BackColor = System.Drawing.Color.Transparent
        Me._Label1_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_27, CType(27, Short))
        Me._Label1_27.Location = New System.Drawing.Point(17, 762)
        Me._Label1_27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_27.Name = "_Label1_27"
        Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_27.Size = New System.Drawing.Size(839, 29)
        Me._Label1_27.TabIndex = 61
        Me._Label1_27.Text = " Deg - TV"
        Me._Label1_27.Visible = False
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(7, 26)
        Me._Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(362, 21)
        Me._Label1_9.TabIndex = 10
        Me._Label1_9.Text = "Désignation"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(7, 75)
        Me._Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(362, 29)
        Me._Label1_3.TabIndex = 4
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(7, 330)
        Me._Label1_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(839, 29)
        Me._Label1_20.TabIndex = 50
        Me._Label1_20.Text = " Réduction Abt2003 (ou 2014 à Mayotte)"
        Me._Label1_20.Visible = False
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(7, 217)
        Me._Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(415, 142)
        Me._Label1_13.TabIndex = 48
        Me._Label1_13.Text = "  PRECISION / PLAFONNEMENT"
        Me._Label1_13.Visible = False
        '
        '_Label1_33
        '
        Me._Label1_33.BackColor = System.Drawing.Color.Transparent
        Me._Label1_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_33, CType(33, Short))
        Me._Label1_33.Location = New System.Drawing.Point(432, 734)
        Me._Label1_33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_33.Name = "_Label1_33"
        Me._Label1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_33.Size = New System.Drawing.Size(425, 29)
        Me._Label1_33.TabIndex = 63
        Me._Label1_33.Text = " QTV-retenu"
        Me._Label1_33.Visible = False
        '
        '_Label1_26
        '
        Me._Label1_26.BackColor = System.Drawing.Color.Transparent
        Me._Label1_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_26, CType(26, Short))
        Me._Label1_26.Location = New System.Drawing.Point(432, 705)
        Me._Label1_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_26.Size = New System.Drawing.Size(213, 86)
        Me._Label1_26.TabIndex = 58
        '
        '_Label1_30
        '
        Me._Label1_30.BackColor = System.Drawing.Color.Transparent
        Me._Label1_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_30, CType(30, Short))
        Me._Label1_30.Location = New System.Drawing.Point(644, 705)
        Me._Label1_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_30.Name = "_Label1_30"
        Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_30.Size = New System.Drawing.Size(213, 86)
        Me._Label1_30.TabIndex = 59
        Me._Label1_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(368, 26)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(58, 21)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "NatAff"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(368, 47)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(58, 29)
        Me.Label3.TabIndex = 76
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(368, 75)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(58, 29)
        Me.Label4.TabIndex = 77
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(368, 104)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(58, 29)
        Me.Label5.TabIndex = 78
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmOccupantsTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1264, 880)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.codk3)
        Me.Controls.Add(Me.NbTV)
        Me.Controls.Add(Me.DegTVretenu)
        Me.Controls.Add(Me.QTVretenu)
        Me.Controls.Add(Me.DegTV)
        Me.Controls.Add(Me.MerTV)
        Me.Controls.Add(Me.LNPlafEff)
        Me.Controls.Add(Me.LNRedABT)
        Me.Controls.Add(Me.LNRedTx)
        Me.Controls.Add(Me.LNPlafTheo)
        Me.Controls.Add(Me.LNCotisPlaf)
        Me.Controls.Add(Me.LFRedTX)
        Me.Controls.Add(Me.LFPlafTheo)
        Me.Controls.Add(Me.LFCotisPlaf)
        Me.Controls.Add(Me.nbOccupants)
        Me.Controls.Add(Me.codeExo)
        Me.Controls.Add(Me.cohab)
        Me.Controls.Add(Me.annee1)
        Me.Controls.Add(Me.annee2)
        Me.Controls.Add(Me.annee3)
        Me.Controls.Add(Me.annee4)
        Me.Controls.Add(Me.PartR1)
        Me.Controls.Add(Me.PartR2)
        Me.Controls.Add(Me.PartR3)
        Me.Controls.Add(Me.PartR4)
        Me.Controls.Add(Me.RFR1)
        Me.Controls.Add(Me.RFR2)
        Me.Controls.Add(Me.RFR3)
        Me.Controls.Add(Me.RFR4)
        Me.Controls.Add(Me.nataff1)
        Me.Controls.Add(Me.nataff2)
        Me.Controls.Add(Me.nataff3)
        Me.Controls.Add(Me.nataff4)
        Me.Controls.Add(Me.designation4)
        Me.Controls.Add(Me.designation3)
        Me.Controls.Add(Me.designation2)
        Me.Controls.Add(Me.designation1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me._Label1_35)
        Me.Controls.Add(Me._Label1_34)
        Me.Controls.Add(Me._Label1_28)
        Me.Controls.Add(Me._Label1_32)
        Me.Controls.Add(Me._Label1_25)
        Me.Controls.Add(Me._Label1_24)
        Me.Controls.Add(Me._Label1_23)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._lbl_codeexo_14)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_22)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_27)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_33)
        Me.Controls.Add(Me._Label1_26)
        Me.Controls.Add(Me._Label1_30)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmOccupantsTH"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_codeexo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
End Class
