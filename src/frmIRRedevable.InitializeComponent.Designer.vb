Partial Class frmIRRedevable
	Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.  Ne la modifiez
	'pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Line1_0 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Line1_1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.NBEFCI = New System.Windows.Forms.TextBox()
        Me.NBEFCH = New System.Windows.Forms.TextBox()
        Me.ltafb1 = New System.Windows.Forms.TextBox()
        Me.cpafr = New System.Windows.Forms.TextBox()
        Me.ltafr1 = New System.Windows.Forms.TextBox()
        Me.ctafb = New System.Windows.Forms.TextBox()
        Me.niaf = New System.Windows.Forms.TextBox()
        Me.DateAFT = New System.Windows.Forms.TextBox()
        Me.AnneeAFT = New System.Windows.Forms.TextBox()
        Me.ccodir = New System.Windows.Forms.TextBox()
        Me.ccodep = New System.Windows.Forms.TextBox()
        Me.NTCD1 = New System.Windows.Forms.TextBox()
        Me.LICIA4 = New System.Windows.Forms.TextBox()
        Me.LICIA3 = New System.Windows.Forms.TextBox()
        Me.LSSA = New System.Windows.Forms.TextBox()
        Me.LSCD = New System.Windows.Forms.TextBox()
        Me.LDSAJ2 = New System.Windows.Forms.TextBox()
        Me.LDSAJ1 = New System.Windows.Forms.TextBox()
        Me.zgl1av = New System.Windows.Forms.TextBox()
        Me.zgl2av = New System.Windows.Forms.TextBox()
        Me.LTDAP = New System.Windows.Forms.TextBox()
        Me.LTDABP = New System.Windows.Forms.TextBox()
        Me.CIDEC = New System.Windows.Forms.TextBox()
        Me.NBEFCF = New System.Windows.Forms.TextBox()
        Me.NBEFCG = New System.Windows.Forms.TextBox()
        Me.NBEFCJ = New System.Windows.Forms.TextBox()
        Me.NBEFCN = New System.Windows.Forms.TextBox()
        Me.NBEFCR = New System.Windows.Forms.TextBox()
        Me.NBIRPZ = New System.Windows.Forms.TextBox()
        Me.CODEF = New System.Windows.Forms.TextBox()
        Me.DNEFH1 = New System.Windows.Forms.TextBox()
        Me.txtDateEdition = New System.Windows.Forms.TextBox()
        Me.LSSEMI = New System.Windows.Forms.TextBox()
        Me.DNCOAN = New System.Windows.Forms.TextBox()
        Me.NDCOKD = New System.Windows.Forms.TextBox()
        Me.ZGXYZ = New System.Windows.Forms.TextBox()
        Me.MOIRC1 = New System.Windows.Forms.TextBox()
        Me.MBSGC = New System.Windows.Forms.TextBox()
        Me.MOIRC2 = New System.Windows.Forms.TextBox()
        Me.MNSGAN = New System.Windows.Forms.TextBox()
        Me.MOIRC3 = New System.Windows.Forms.TextBox()
        Me.MNSGNG = New System.Windows.Forms.TextBox()
        Me.MOIRC4 = New System.Windows.Forms.TextBox()
        Me.MNIRAC = New System.Windows.Forms.TextBox()
        Me.MOIRC5 = New System.Windows.Forms.TextBox()
        Me.CIDAOR = New System.Windows.Forms.TextBox()
        Me.LCCOT = New System.Windows.Forms.TextBox()
        Me.LNCOC = New System.Windows.Forms.TextBox()
        Me.LNCOS2 = New System.Windows.Forms.TextBox()
        Me.LTAFP = New System.Windows.Forms.TextBox()
        Me.LTEVH2 = New System.Windows.Forms.TextBox()
        Me.LTDEAF = New System.Windows.Forms.TextBox()
        Me.LTDACT = New System.Windows.Forms.TextBox()
        Me.NUDOTR = New System.Windows.Forms.TextBox()
        Me.CEIRN = New System.Windows.Forms.TextBox()
        Me.DPDI4H = New System.Windows.Forms.TextBox()
        Me.DPDIMH = New System.Windows.Forms.TextBox()
        Me.DPDIJH = New System.Windows.Forms.TextBox()
        Me.MNCLBB = New System.Windows.Forms.TextBox()
        Me.MOIRCB = New System.Windows.Forms.TextBox()
        Me.MNCLBA = New System.Windows.Forms.TextBox()
        Me.MOIRCA = New System.Windows.Forms.TextBox()
        Me.MNRBPE = New System.Windows.Forms.TextBox()
        Me.MNRBTC = New System.Windows.Forms.TextBox()
        Me.MNRBAF = New System.Windows.Forms.TextBox()
        Me.COCOB = New System.Windows.Forms.TextBox()
        Me.COCOG = New System.Windows.Forms.TextBox()
        Me.NCCOB = New System.Windows.Forms.TextBox()
        Me.NCCOK = New System.Windows.Forms.TextBox()
        Me.LNCOBQ = New System.Windows.Forms.TextBox()
        Me.NDEPKD = New System.Windows.Forms.TextBox()
        Me.CCEPEC = New System.Windows.Forms.TextBox()
        Me.NDEPD = New System.Windows.Forms.TextBox()
        Me.CICOIM = New System.Windows.Forms.TextBox()
        Me.DPDIJE = New System.Windows.Forms.TextBox()
        Me.DPDIME = New System.Windows.Forms.TextBox()
        Me.DPDI4E = New System.Windows.Forms.TextBox()
        Me.MOIRC8 = New System.Windows.Forms.TextBox()
        Me.MNRDNG = New System.Windows.Forms.TextBox()
        Me.MOIRC7 = New System.Windows.Forms.TextBox()
        Me.MNRDB = New System.Windows.Forms.TextBox()
        Me.CIDECP = New System.Windows.Forms.TextBox()
        Me.CIIRNV = New System.Windows.Forms.TextBox()
        Me.MOIRC0 = New System.Windows.Forms.TextBox()
        Me.MNIMPS = New System.Windows.Forms.TextBox()
        Me.MOIRC9 = New System.Windows.Forms.TextBox()
        Me.MNBSSO = New System.Windows.Forms.TextBox()
        Me.MNRBCP = New System.Windows.Forms.TextBox()
        Me.CIIRMP = New System.Windows.Forms.TextBox()
        Me.MCIRPR = New System.Windows.Forms.TextBox()
        Me.COIRRD = New System.Windows.Forms.TextBox()
        Me.TXIRP6 = New System.Windows.Forms.TextBox()
        Me.MNBSBO = New System.Windows.Forms.TextBox()
        Me.NBIRP6 = New System.Windows.Forms.TextBox()
        Me.CRDE = New System.Windows.Forms.TextBox()
        Me.PARV4C = New System.Windows.Forms.TextBox()
        Me.LTCNN = New System.Windows.Forms.TextBox()
        Me.PAIREX = New System.Windows.Forms.TextBox()
        Me.NDCOD = New System.Windows.Forms.TextBox()
        Me.CIIRNA = New System.Windows.Forms.TextBox()
        Me.CSCDP = New System.Windows.Forms.TextBox()
        Me.CSIRCI = New System.Windows.Forms.TextBox()
        Me.CIDOKZ = New System.Windows.Forms.TextBox()
        Me.CIDOKY = New System.Windows.Forms.TextBox()
        Me.CIDOKX = New System.Windows.Forms.TextBox()
        Me.MOIRC6 = New System.Windows.Forms.TextBox()
        Me.MNAPT = New System.Windows.Forms.TextBox()
        Me.GRIRMT = New System.Windows.Forms.TextBox()
        Me.DNEPSA = New System.Windows.Forms.TextBox()
        Me.MNBSBP = New System.Windows.Forms.TextBox()
        Me.CIADAE = New System.Windows.Forms.TextBox()
        Me.CCCOEC = New System.Windows.Forms.TextBox()
        Me.CCAFC = New System.Windows.Forms.TextBox()
        Me.CODINI = New System.Windows.Forms.TextBox()
        Me.CIIRDF = New System.Windows.Forms.TextBox()
        Me.CIIRFF = New System.Windows.Forms.TextBox()
        Me.CIIRU2 = New System.Windows.Forms.TextBox()
        Me.MNIRAN = New System.Windows.Forms.TextBox()
        Me.TSIRAN = New System.Windows.Forms.TextBox()
        Me.MNIRUT = New System.Windows.Forms.TextBox()
        Me.MNIRPU = New System.Windows.Forms.TextBox()
        Me.CSSAMO = New System.Windows.Forms.TextBox()
        Me.MNIRT = New System.Windows.Forms.TextBox()
        Me.DAIRR5 = New System.Windows.Forms.TextBox()
        Me.DAIRR4 = New System.Windows.Forms.TextBox()
        Me.DPDIJM = New System.Windows.Forms.TextBox()
        Me.DPDIMM = New System.Windows.Forms.TextBox()
        Me.DPDIAM = New System.Windows.Forms.TextBox()
        Me.DPDI4M = New System.Windows.Forms.TextBox()
        Me.DPDIJR = New System.Windows.Forms.TextBox()
        Me.DPDIMR = New System.Windows.Forms.TextBox()
        Me.DPDIAR = New System.Windows.Forms.TextBox()
        Me.DPDI4R = New System.Windows.Forms.TextBox()
        Me.DMDAJJ = New System.Windows.Forms.TextBox()
        Me.DMDAMM = New System.Windows.Forms.TextBox()
        Me.DMDAA4 = New System.Windows.Forms.TextBox()
        Me.NPDO = New System.Windows.Forms.TextBox()
        Me.NRIRE4 = New System.Windows.Forms.TextBox()
        Me.ZCT1CC = New System.Windows.Forms.TextBox()
        Me.NRIRE1 = New System.Windows.Forms.TextBox()
        Me.ZCT1BB = New System.Windows.Forms.TextBox()
        Me.NRIREE = New System.Windows.Forms.TextBox()
        Me.ZCT1AA = New System.Windows.Forms.TextBox()
        Me.CNIRAN = New System.Windows.Forms.TextBox()
        Me.DNCOJ = New System.Windows.Forms.TextBox()
        Me.DNCOM = New System.Windows.Forms.TextBox()
        Me.DNCOA = New System.Windows.Forms.TextBox()
        Me.DNCOSI = New System.Windows.Forms.TextBox()
        Me.CTCNN = New System.Windows.Forms.TextBox()
        Me.CTDPN = New System.Windows.Forms.TextBox()
        Me.CTDAB = New System.Windows.Forms.TextBox()
        Me.NIDA = New System.Windows.Forms.TextBox()
        Me.CIDEE = New System.Windows.Forms.TextBox()
        Me.LTDAR1 = New System.Windows.Forms.TextBox()
        Me.COIREX = New System.Windows.Forms.TextBox()
        Me.CNIRTR = New System.Windows.Forms.TextBox()
        Me.NSCO = New System.Windows.Forms.TextBox()
        Me.CIDELR = New System.Windows.Forms.TextBox()
        Me.CNCOF = New System.Windows.Forms.TextBox()
        Me.KCCOS = New System.Windows.Forms.TextBox()
        Me.KCCOF = New System.Windows.Forms.TextBox()
        Me.CTTDCV = New System.Windows.Forms.TextBox()
        Me.CSDIR = New System.Windows.Forms.TextBox()
        Me.CTAFC = New System.Windows.Forms.TextBox()
        Me.CSPER = New System.Windows.Forms.TextBox()
        Me.CSSA = New System.Windows.Forms.TextBox()
        Me.CSCB = New System.Windows.Forms.TextBox()
        Me.CSCI = New System.Windows.Forms.TextBox()
        Me.CSDI = New System.Windows.Forms.TextBox()
        Me.COFIRA = New System.Windows.Forms.TextBox()
        Me.ZCT8A = New System.Windows.Forms.TextBox()
        Me.CPDAC = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._lbl_81 = New System.Windows.Forms.Label()
        Me._lbl_80 = New System.Windows.Forms.Label()
        Me._lbl_51 = New System.Windows.Forms.Label()
        Me._lbl_42 = New System.Windows.Forms.Label()
        Me._lbl_41 = New System.Windows.Forms.Label()
        Me._lbl1_22 = New System.Windows.Forms.Label()
        Me._lbl1_21 = New System.Windows.Forms.Label()
        Me._lbl1_20 = New System.Windows.Forms.Label()
        Me._lbl1_18 = New System.Windows.Forms.Label()
        Me._lbl1_1 = New System.Windows.Forms.Label()
        Me._lbl2_10 = New System.Windows.Forms.Label()
        Me._lbl1_15 = New System.Windows.Forms.Label()
        Me._lbl_28 = New System.Windows.Forms.Label()
        Me.lbl_CIDEC = New System.Windows.Forms.Label()
        Me._lbl_10 = New System.Windows.Forms.Label()
        Me._lbl_11 = New System.Windows.Forms.Label()
        Me._lbl_12 = New System.Windows.Forms.Label()
        Me._lbl_13 = New System.Windows.Forms.Label()
        Me._lbl_14 = New System.Windows.Forms.Label()
        Me._lbl_15 = New System.Windows.Forms.Label()
        Me._lbl_16 = New System.Windows.Forms.Label()
        Me._lbl_18 = New System.Windows.Forms.Label()
        Me._lbl1_17 = New System.Windows.Forms.Label()
        Me._lbl2_36 = New System.Windows.Forms.Label()
        Me._lbl2_33 = New System.Windows.Forms.Label()
        Me._lbl2_29 = New System.Windows.Forms.Label()
        Me._lbl2_28 = New System.Windows.Forms.Label()
        Me._lbl2_27 = New System.Windows.Forms.Label()
        Me._lbl2_7 = New System.Windows.Forms.Label()
        Me._lbl2_6 = New System.Windows.Forms.Label()
        Me._lbl2_4 = New System.Windows.Forms.Label()
        Me._lbl2_3 = New System.Windows.Forms.Label()
        Me._lbl1_46 = New System.Windows.Forms.Label()
        Me.lbl_MBSGC = New System.Windows.Forms.Label()
        Me.lbl_MOIRC2 = New System.Windows.Forms.Label()
        Me._lbl1_47 = New System.Windows.Forms.Label()
        Me._lbl1_48 = New System.Windows.Forms.Label()
        Me._lbl1_49 = New System.Windows.Forms.Label()
        Me._lbl1_50 = New System.Windows.Forms.Label()
        Me._lbl1_51 = New System.Windows.Forms.Label()
        Me._lbl1_52 = New System.Windows.Forms.Label()
        Me._lbl1_53 = New System.Windows.Forms.Label()
        Me._lbl1_54 = New System.Windows.Forms.Label()
        Me._lbl1_55 = New System.Windows.Forms.Label()
        Me._lbl1_56 = New System.Windows.Forms.Label()
        Me._lbl_38 = New System.Windows.Forms.Label()
        Me._lbl_39 = New System.Windows.Forms.Label()
        Me._lbl_40 = New System.Windows.Forms.Label()
        Me._lbl2_41 = New System.Windows.Forms.Label()
        Me._lbl_43 = New System.Windows.Forms.Label()
        Me._lbl_44 = New System.Windows.Forms.Label()
        Me._lbl_45 = New System.Windows.Forms.Label()
        Me._lbl_46 = New System.Windows.Forms.Label()
        Me._lbl_47 = New System.Windows.Forms.Label()
        Me._lbl_48 = New System.Windows.Forms.Label()
        Me._lbl_49 = New System.Windows.Forms.Label()
        Me._lbl_50 = New System.Windows.Forms.Label()
        Me._lbl_52 = New System.Windows.Forms.Label()
        Me._lbl_53 = New System.Windows.Forms.Label()
        Me._lbl_54 = New System.Windows.Forms.Label()
        Me._lbl_55 = New System.Windows.Forms.Label()
        Me._lbl_56 = New System.Windows.Forms.Label()
        Me._lbl_57 = New System.Windows.Forms.Label()
        Me._lbl_58 = New System.Windows.Forms.Label()
        Me._lbl_59 = New System.Windows.Forms.Label()
        Me._lbl2_2 = New System.Windows.Forms.Label()
        Me._lbl2_1 = New System.Windows.Forms.Label()
        Me._lbl2_0 = New System.Windows.Forms.Label()
        Me._lbl1_2 = New System.Windows.Forms.Label()
        Me._lbl_79 = New System.Windows.Forms.Label()
        Me._lbl_78 = New System.Windows.Forms.Label()
        Me._lbl_77 = New System.Windows.Forms.Label()
        Me._lbl_76 = New System.Windows.Forms.Label()
        Me._lbl_75 = New System.Windows.Forms.Label()
        Me._lbl_74 = New System.Windows.Forms.Label()
        Me._lbl_73 = New System.Windows.Forms.Label()
        Me._lbl_72 = New System.Windows.Forms.Label()
        Me._lbl_71 = New System.Windows.Forms.Label()
        Me._lbl_70 = New System.Windows.Forms.Label()
        Me._lbl_69 = New System.Windows.Forms.Label()
        Me._lbl_68 = New System.Windows.Forms.Label()
        Me._lbl_67 = New System.Windows.Forms.Label()
        Me._lbl_66 = New System.Windows.Forms.Label()
        Me._lbl_65 = New System.Windows.Forms.Label()
        Me._lbl_64 = New System.Windows.Forms.Label()
        Me._lbl_63 = New System.Windows.Forms.Label()
        Me._lbl_62 = New System.Windows.Forms.Label()
        Me._lbl_61 = New System.Windows.Forms.Label()
        Me._lbl_60 = New System.Windows.Forms.Label()
        Me._lbl_37 = New System.Windows.Forms.Label()
        Me._lbl_36 = New System.Windows.Forms.Label()
        Me._lbl_35 = New System.Windows.Forms.Label()
        Me._lbl_34 = New System.Windows.Forms.Label()
        Me._lbl_33 = New System.Windows.Forms.Label()
        Me._lbl_32 = New System.Windows.Forms.Label()
        Me._lbl_31 = New System.Windows.Forms.Label()
        Me._lbl_30 = New System.Windows.Forms.Label()
        Me._lbl_29 = New System.Windows.Forms.Label()
        Me._lbl_27 = New System.Windows.Forms.Label()
        Me._lbl_26 = New System.Windows.Forms.Label()
        Me._lbl_25 = New System.Windows.Forms.Label()
        Me._lbl_24 = New System.Windows.Forms.Label()
        Me._lbl_23 = New System.Windows.Forms.Label()
        Me._lbl_22 = New System.Windows.Forms.Label()
        Me._lbl_21 = New System.Windows.Forms.Label()
        Me._lbl_20 = New System.Windows.Forms.Label()
        Me._lbl_19 = New System.Windows.Forms.Label()
        Me._lbl_17 = New System.Windows.Forms.Label()
        Me._lbl_9 = New System.Windows.Forms.Label()
        Me._lbl_8 = New System.Windows.Forms.Label()
        Me._lbl_7 = New System.Windows.Forms.Label()
        Me._lbl_6 = New System.Windows.Forms.Label()
        Me._lbl_5 = New System.Windows.Forms.Label()
        Me._lbl_4 = New System.Windows.Forms.Label()
        Me._lbl_3 = New System.Windows.Forms.Label()
        Me._lbl_2 = New System.Windows.Forms.Label()
        Me._lbl_1 = New System.Windows.Forms.Label()
        Me._lbl_0 = New System.Windows.Forms.Label()
        Me._lbl1_28 = New System.Windows.Forms.Label()
        Me._lbl1_27 = New System.Windows.Forms.Label()
        Me._lbl1_26 = New System.Windows.Forms.Label()
        Me._lbl1_25 = New System.Windows.Forms.Label()
        Me._lbl1_24 = New System.Windows.Forms.Label()
        Me._lbl1_23 = New System.Windows.Forms.Label()
        Me._lbl1_19 = New System.Windows.Forms.Label()
        Me._lbl1_16 = New System.Windows.Forms.Label()
        Me._lbl1_14 = New System.Windows.Forms.Label()
        Me._lbl1_13 = New System.Windows.Forms.Label()
        Me._lbl1_12 = New System.Windows.Forms.Label()
        Me._lbl1_11 = New System.Windows.Forms.Label()
        Me._lbl1_10 = New System.Windows.Forms.Label()
        Me._lbl1_9 = New System.Windows.Forms.Label()
        Me._lbl1_8 = New System.Windows.Forms.Label()
        Me._lbl1_7 = New System.Windows.Forms.Label()
        Me._lbl1_6 = New System.Windows.Forms.Label()
        Me._lbl1_5 = New System.Windows.Forms.Label()
        Me._lbl1_4 = New System.Windows.Forms.Label()
        Me._lbl1_3 = New System.Windows.Forms.Label()
        Me.lbl_DNCOM = New System.Windows.Forms.Label()
        Me.lbl_DNCOSI = New System.Windows.Forms.Label()
        Me.lbl_CTCNN = New System.Windows.Forms.Label()
        Me.lbl_CTDPN = New System.Windows.Forms.Label()
        Me.lbl_CTDAB = New System.Windows.Forms.Label()
        Me.lbl_NIDA = New System.Windows.Forms.Label()
        Me.lbl_CIDEE = New System.Windows.Forms.Label()
        Me.lbl_LTDACT = New System.Windows.Forms.Label()
        Me.lbl_LTDAR1 = New System.Windows.Forms.Label()
        Me.lbl_LNCOC2 = New System.Windows.Forms.Label()
        Me._lbl1_0 = New System.Windows.Forms.Label()
        Me._lbl1_45 = New System.Windows.Forms.Label()
        Me._lbl1_39 = New System.Windows.Forms.Label()
        Me._lbl1_38 = New System.Windows.Forms.Label()
        Me._lbl1_37 = New System.Windows.Forms.Label()
        Me._lbl1_36 = New System.Windows.Forms.Label()
        Me._lbl1_35 = New System.Windows.Forms.Label()
        Me._lbl1_34 = New System.Windows.Forms.Label()
        Me._lbl1_33 = New System.Windows.Forms.Label()
        Me._lbl1_32 = New System.Windows.Forms.Label()
        Me._lbl1_31 = New System.Windows.Forms.Label()
        Me._lbl1_30 = New System.Windows.Forms.Label()
        Me._lbl1_29 = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Line1 = New LineShapeArray(Me.components)
        Me.lbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Line1_0, Me._Line1_7, Me._Line1_6, Me._Line1_5, Me._Line1_2, Me._Line1_4, Me._Line1_3, Me._Line1_1, Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1082, 1024)
        Me.ShapeContainer1.TabIndex = 336
        Me.ShapeContainer1.TabStop = False
        '
        '_Line1_0
        '
        Me._Line1_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.X1 = 303
        Me._Line1_0.X2 = 668
        Me._Line1_0.Y1 = 167
        Me._Line1_0.Y2 = 167
        '
        '_Line1_7
        '
        Me._Line1_7.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_7, CType(7, Short))
        Me._Line1_7.Name = "_Line1_7"
        Me._Line1_7.X1 = 0
        Me._Line1_7.X2 = 303
        Me._Line1_7.Y1 = 205
        Me._Line1_7.Y2 = 205
        '
        '_Line1_6
        '
        Me._Line1_6.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_6, CType(6, Short))
        Me._Line1_6.Name = "_Line1_6"
        Me._Line1_6.X1 = 0
        Me._Line1_6.X2 = 303
        Me._Line1_6.Y1 = 155
        Me._Line1_6.Y2 = 155
        '
        '_Line1_5
        '
        Me._Line1_5.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_5, CType(5, Short))
        Me._Line1_5.Name = "_Line1_5"
        Me._Line1_5.X1 = 0
        Me._Line1_5.X2 = 303
        Me._Line1_5.Y1 = 120
        Me._Line1_5.Y2 = 120
        '
        '_Line1_2
        '
        Me._Line1_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_2, CType(2, Short))
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.X1 = 0
        Me._Line1_2.X2 = 0
        Me._Line1_2.Y1 = 295
        Me._Line1_2.Y2 = 19
        '
        '_Line1_4
        '
        Me._Line1_4.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_4, CType(4, Short))
        Me._Line1_4.Name = "_Line1_4"
        Me._Line1_4.X1 = 302
        Me._Line1_4.X2 = 302
        Me._Line1_4.Y1 = 297
        Me._Line1_4.Y2 = 49
        '
        '_Line1_3
        '
        Me._Line1_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_3, CType(3, Short))
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.X1 = 0
        Me._Line1_3.X2 = 303
        Me._Line1_3.Y1 = 257
        Me._Line1_3.Y2 = 257
        '
        '_Line1_1
        '
        Me._Line1_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_1, CType(1, Short))
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.X1 = 0
        Me._Line1_1.X2 = 676
        Me._Line1_1.Y1 = 298
        Me._Line1_1.Y2 = 298
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(877, 30)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(187, 86)
        '
        'NBEFCI
        '
        Me.NBEFCI.AcceptsReturn = True
        Me.NBEFCI.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCI.Location = New System.Drawing.Point(472, 728)
        Me.NBEFCI.MaxLength = 0
        Me.NBEFCI.Name = "NBEFCI"
        Me.NBEFCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCI.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCI.TabIndex = 334
        Me.NBEFCI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NBEFCI.Visible = False
        '
        'NBEFCH
        '
        Me.NBEFCH.AcceptsReturn = True
        Me.NBEFCH.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCH.Location = New System.Drawing.Point(472, 680)
        Me.NBEFCH.MaxLength = 0
        Me.NBEFCH.Name = "NBEFCH"
        Me.NBEFCH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCH.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCH.TabIndex = 332
        Me.NBEFCH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NBEFCH.Visible = False
        '
        'ltafb1
        '
        Me.ltafb1.AcceptsReturn = True
        Me.ltafb1.BackColor = System.Drawing.SystemColors.Window
        Me.ltafb1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltafb1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltafb1.Location = New System.Drawing.Point(64, 968)
        Me.ltafb1.MaxLength = 0
        Me.ltafb1.Name = "ltafb1"
        Me.ltafb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltafb1.Size = New System.Drawing.Size(56, 19)
        Me.ltafb1.TabIndex = 330
        Me.ltafb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cpafr
        '
        Me.cpafr.AcceptsReturn = True
        Me.cpafr.BackColor = System.Drawing.SystemColors.Window
        Me.cpafr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpafr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cpafr.Location = New System.Drawing.Point(64, 952)
        Me.cpafr.MaxLength = 0
        Me.cpafr.Name = "cpafr"
        Me.cpafr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cpafr.Size = New System.Drawing.Size(56, 19)
        Me.cpafr.TabIndex = 328
        Me.cpafr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ltafr1
        '
        Me.ltafr1.AcceptsReturn = True
        Me.ltafr1.BackColor = System.Drawing.SystemColors.Window
        Me.ltafr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltafr1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltafr1.Location = New System.Drawing.Point(64, 936)
        Me.ltafr1.MaxLength = 0
        Me.ltafr1.Name = "ltafr1"
        Me.ltafr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltafr1.Size = New System.Drawing.Size(56, 19)
        Me.ltafr1.TabIndex = 326
        Me.ltafr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ctafb
        '
        Me.ctafb.AcceptsReturn = True
        Me.ctafb.BackColor = System.Drawing.SystemColors.Window
        Me.ctafb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ctafb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ctafb.Location = New System.Drawing.Point(64, 920)
        Me.ctafb.MaxLength = 0
        Me.ctafb.Name = "ctafb"
        Me.ctafb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ctafb.Size = New System.Drawing.Size(56, 19)
        Me.ctafb.TabIndex = 324
        Me.ctafb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'niaf
        '
        Me.niaf.AcceptsReturn = True
        Me.niaf.BackColor = System.Drawing.SystemColors.Window
        Me.niaf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.niaf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.niaf.Location = New System.Drawing.Point(64, 904)
        Me.niaf.MaxLength = 0
        Me.niaf.Name = "niaf"
        Me.niaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.niaf.Size = New System.Drawing.Size(56, 19)
        Me.niaf.TabIndex = 322
        Me.niaf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateAFT
        '
        Me.DateAFT.AcceptsReturn = True
        Me.DateAFT.BackColor = System.Drawing.SystemColors.Window
        Me.DateAFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DateAFT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DateAFT.Location = New System.Drawing.Point(3, 73)
        Me.DateAFT.MaxLength = 0
        Me.DateAFT.Name = "DateAFT"
        Me.DateAFT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateAFT.Size = New System.Drawing.Size(29, 19)
        Me.DateAFT.TabIndex = 321
        '
        'AnneeAFT
        '
        Me.AnneeAFT.AcceptsReturn = True
        Me.AnneeAFT.BackColor = System.Drawing.SystemColors.Window
        Me.AnneeAFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AnneeAFT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AnneeAFT.Location = New System.Drawing.Point(32, 73)
        Me.AnneeAFT.MaxLength = 0
        Me.AnneeAFT.Name = "AnneeAFT"
        Me.AnneeAFT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AnneeAFT.Size = New System.Drawing.Size(34, 19)
        Me.AnneeAFT.TabIndex = 320
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(799, 503)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(14, 19)
        Me.ccodir.TabIndex = 319
        Me.ccodir.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ccodir.Visible = False
        '
        'ccodep
        '
        Me.ccodep.AcceptsReturn = True
        Me.ccodep.BackColor = System.Drawing.SystemColors.Window
        Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodep.Location = New System.Drawing.Point(776, 503)
        Me.ccodep.MaxLength = 0
        Me.ccodep.Name = "ccodep"
        Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodep.Size = New System.Drawing.Size(23, 19)
        Me.ccodep.TabIndex = 318
        Me.ccodep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ccodep.Visible = False
        '
        'NTCD1
        '
        Me.NTCD1.AcceptsReturn = True
        Me.NTCD1.BackColor = System.Drawing.SystemColors.Window
        Me.NTCD1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NTCD1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NTCD1.Location = New System.Drawing.Point(912, 436)
        Me.NTCD1.MaxLength = 0
        Me.NTCD1.Name = "NTCD1"
        Me.NTCD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NTCD1.Size = New System.Drawing.Size(130, 19)
        Me.NTCD1.TabIndex = 312
        '
        'LICIA4
        '
        Me.LICIA4.AcceptsReturn = True
        Me.LICIA4.BackColor = System.Drawing.SystemColors.Window
        Me.LICIA4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LICIA4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LICIA4.Location = New System.Drawing.Point(332, 117)
        Me.LICIA4.MaxLength = 0
        Me.LICIA4.Name = "LICIA4"
        Me.LICIA4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LICIA4.Size = New System.Drawing.Size(315, 19)
        Me.LICIA4.TabIndex = 311
        '
        'LICIA3
        '
        Me.LICIA3.AcceptsReturn = True
        Me.LICIA3.BackColor = System.Drawing.SystemColors.Window
        Me.LICIA3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LICIA3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LICIA3.Location = New System.Drawing.Point(332, 96)
        Me.LICIA3.MaxLength = 0
        Me.LICIA3.Name = "LICIA3"
        Me.LICIA3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LICIA3.Size = New System.Drawing.Size(315, 19)
        Me.LICIA3.TabIndex = 310
        '
        'LSSA
        '
        Me.LSSA.AcceptsReturn = True
        Me.LSSA.BackColor = System.Drawing.SystemColors.Window
        Me.LSSA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LSSA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LSSA.Location = New System.Drawing.Point(332, 75)
        Me.LSSA.MaxLength = 0
        Me.LSSA.Name = "LSSA"
        Me.LSSA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LSSA.Size = New System.Drawing.Size(315, 19)
        Me.LSSA.TabIndex = 309
        '
        'LSCD
        '
        Me.LSCD.AcceptsReturn = True
        Me.LSCD.BackColor = System.Drawing.SystemColors.Window
        Me.LSCD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LSCD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LSCD.Location = New System.Drawing.Point(348, 50)
        Me.LSCD.MaxLength = 0
        Me.LSCD.Name = "LSCD"
        Me.LSCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LSCD.Size = New System.Drawing.Size(299, 19)
        Me.LSCD.TabIndex = 308
        '
        'LDSAJ2
        '
        Me.LDSAJ2.AcceptsReturn = True
        Me.LDSAJ2.BackColor = System.Drawing.SystemColors.Window
        Me.LDSAJ2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDSAJ2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LDSAJ2.Location = New System.Drawing.Point(877, 487)
        Me.LDSAJ2.MaxLength = 0
        Me.LDSAJ2.Name = "LDSAJ2"
        Me.LDSAJ2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDSAJ2.Size = New System.Drawing.Size(189, 19)
        Me.LDSAJ2.TabIndex = 307
        '
        'LDSAJ1
        '
        Me.LDSAJ1.AcceptsReturn = True
        Me.LDSAJ1.BackColor = System.Drawing.SystemColors.Window
        Me.LDSAJ1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LDSAJ1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LDSAJ1.Location = New System.Drawing.Point(878, 468)
        Me.LDSAJ1.MaxLength = 0
        Me.LDSAJ1.Name = "LDSAJ1"
        Me.LDSAJ1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LDSAJ1.Size = New System.Drawing.Size(189, 19)
        Me.LDSAJ1.TabIndex = 306
        '
        'zgl1av
        '
        Me.zgl1av.AcceptsReturn = True
        Me.zgl1av.BackColor = System.Drawing.SystemColors.Window
        Me.zgl1av.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zgl1av.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zgl1av.Location = New System.Drawing.Point(305, 173)
        Me.zgl1av.MaxLength = 0
        Me.zgl1av.Name = "zgl1av"
        Me.zgl1av.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zgl1av.Size = New System.Drawing.Size(340, 19)
        Me.zgl1av.TabIndex = 305
        '
        'zgl2av
        '
        Me.zgl2av.AcceptsReturn = True
        Me.zgl2av.BackColor = System.Drawing.SystemColors.Window
        Me.zgl2av.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zgl2av.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zgl2av.Location = New System.Drawing.Point(305, 197)
        Me.zgl2av.MaxLength = 0
        Me.zgl2av.Name = "zgl2av"
        Me.zgl2av.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zgl2av.Size = New System.Drawing.Size(341, 19)
        Me.zgl2av.TabIndex = 304
        '
        'LTDAP
        '
        Me.LTDAP.AcceptsReturn = True
        Me.LTDAP.BackColor = System.Drawing.SystemColors.Window
        Me.LTDAP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTDAP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTDAP.Location = New System.Drawing.Point(305, 222)
        Me.LTDAP.MaxLength = 0
        Me.LTDAP.Name = "LTDAP"
        Me.LTDAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTDAP.Size = New System.Drawing.Size(341, 19)
        Me.LTDAP.TabIndex = 303
        '
        'LTDABP
        '
        Me.LTDABP.AcceptsReturn = True
        Me.LTDABP.BackColor = System.Drawing.SystemColors.Window
        Me.LTDABP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTDABP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTDABP.Location = New System.Drawing.Point(305, 272)
        Me.LTDABP.MaxLength = 0
        Me.LTDABP.Name = "LTDABP"
        Me.LTDABP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTDABP.Size = New System.Drawing.Size(340, 19)
        Me.LTDABP.TabIndex = 302
        '
        'CIDEC
        '
        Me.CIDEC.AcceptsReturn = True
        Me.CIDEC.BackColor = System.Drawing.SystemColors.Window
        Me.CIDEC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CIDEC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CIDEC.Location = New System.Drawing.Point(8, 349)
        Me.CIDEC.MaxLength = 0
        Me.CIDEC.Name = "CIDEC"
        Me.CIDEC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIDEC.Size = New System.Drawing.Size(33, 19)
        Me.CIDEC.TabIndex = 289
        Me.CIDEC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NBEFCF
        '
        Me.NBEFCF.AcceptsReturn = True
        Me.NBEFCF.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCF.Location = New System.Drawing.Point(218, 349)
        Me.NBEFCF.MaxLength = 0
        Me.NBEFCF.Name = "NBEFCF"
        Me.NBEFCF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCF.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCF.TabIndex = 288
        Me.NBEFCF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NBEFCG
        '
        Me.NBEFCG.AcceptsReturn = True
        Me.NBEFCG.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCG.Location = New System.Drawing.Point(288, 349)
        Me.NBEFCG.MaxLength = 0
        Me.NBEFCG.Name = "NBEFCG"
        Me.NBEFCG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCG.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCG.TabIndex = 287
        Me.NBEFCG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NBEFCJ
        '
        Me.NBEFCJ.AcceptsReturn = True
        Me.NBEFCJ.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCJ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCJ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCJ.Location = New System.Drawing.Point(366, 349)
        Me.NBEFCJ.MaxLength = 0
        Me.NBEFCJ.Name = "NBEFCJ"
        Me.NBEFCJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCJ.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCJ.TabIndex = 286
        Me.NBEFCJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NBEFCN
        '
        Me.NBEFCN.AcceptsReturn = True
        Me.NBEFCN.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCN.Location = New System.Drawing.Point(428, 349)
        Me.NBEFCN.MaxLength = 0
        Me.NBEFCN.Name = "NBEFCN"
        Me.NBEFCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCN.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCN.TabIndex = 285
        Me.NBEFCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NBEFCR
        '
        Me.NBEFCR.AcceptsReturn = True
        Me.NBEFCR.BackColor = System.Drawing.SystemColors.Window
        Me.NBEFCR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBEFCR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBEFCR.Location = New System.Drawing.Point(506, 349)
        Me.NBEFCR.MaxLength = 0
        Me.NBEFCR.Name = "NBEFCR"
        Me.NBEFCR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBEFCR.Size = New System.Drawing.Size(33, 19)
        Me.NBEFCR.TabIndex = 284
        Me.NBEFCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NBIRPZ
        '
        Me.NBIRPZ.AcceptsReturn = True
        Me.NBIRPZ.BackColor = System.Drawing.SystemColors.Window
        Me.NBIRPZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NBIRPZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NBIRPZ.Location = New System.Drawing.Point(584, 349)
        Me.NBIRPZ.MaxLength = 0
        Me.NBIRPZ.Name = "NBIRPZ"
        Me.NBIRPZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NBIRPZ.Size = New System.Drawing.Size(33, 19)
        Me.NBIRPZ.TabIndex = 283
        Me.NBIRPZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CODEF
        '
        Me.CODEF.AcceptsReturn = True
        Me.CODEF.BackColor = System.Drawing.SystemColors.Window
        Me.CODEF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CODEF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CODEF.Location = New System.Drawing.Point(78, 349)
        Me.CODEF.MaxLength = 0
        Me.CODEF.Name = "CODEF"
        Me.CODEF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CODEF.Size = New System.Drawing.Size(41, 19)
        Me.CODEF.TabIndex = 282
        Me.CODEF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DNEFH1
        '
        Me.DNEFH1.AcceptsReturn = True
        Me.DNEFH1.BackColor = System.Drawing.SystemColors.Window
        Me.DNEFH1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DNEFH1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DNEFH1.Location = New System.Drawing.Point(148, 349)
        Me.DNEFH1.MaxLength = 0
        Me.DNEFH1.Name = "DNEFH1"
        Me.DNEFH1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DNEFH1.Size = New System.Drawing.Size(41, 19)
        Me.DNEFH1.TabIndex = 281
        Me.DNEFH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDateEdition
        '
        Me.txtDateEdition.AcceptsReturn = True
        Me.txtDateEdition.BackColor = System.Drawing.SystemColors.Window
        Me.txtDateEdition.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDateEdition.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDateEdition.Location = New System.Drawing.Point(186, 183)
        Me.txtDateEdition.MaxLength = 0
        Me.txtDateEdition.Name = "txtDateEdition"
        Me.txtDateEdition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateEdition.Size = New System.Drawing.Size(91, 19)
        Me.txtDateEdition.TabIndex = 280
        Me.txtDateEdition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LSSEMI
        '
        Me.LSSEMI.AcceptsReturn = True
        Me.LSSEMI.BackColor = System.Drawing.SystemColors.Window
        Me.LSSEMI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LSSEMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LSSEMI.Location = New System.Drawing.Point(65, 668)
        Me.LSSEMI.MaxLength = 0
        Me.LSSEMI.Name = "LSSEMI"
        Me.LSSEMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LSSEMI.Size = New System.Drawing.Size(56, 19)
        Me.LSSEMI.TabIndex = 106
        Me.LSSEMI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DNCOAN
        '
        Me.DNCOAN.AcceptsReturn = True
        Me.DNCOAN.BackColor = System.Drawing.SystemColors.Window
        Me.DNCOAN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DNCOAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DNCOAN.Location = New System.Drawing.Point(65, 649)
        Me.DNCOAN.MaxLength = 0
        Me.DNCOAN.Name = "DNCOAN"
        Me.DNCOAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DNCOAN.Size = New System.Drawing.Size(56, 19)
        Me.DNCOAN.TabIndex = 105
        Me.DNCOAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NDCOKD
        '
        Me.NDCOKD.AcceptsReturn = True
        Me.NDCOKD.BackColor = System.Drawing.SystemColors.Window
        Me.NDCOKD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NDCOKD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NDCOKD.Location = New System.Drawing.Point(66, 631)
        Me.NDCOKD.MaxLength = 0
        Me.NDCOKD.Name = "NDCOKD"
        Me.NDCOKD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NDCOKD.Size = New System.Drawing.Size(56, 19)
        Me.NDCOKD.TabIndex = 104
        Me.NDCOKD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZGXYZ
        '
        Me.ZGXYZ.AcceptsReturn = True
        Me.ZGXYZ.BackColor = System.Drawing.SystemColors.Window
        Me.ZGXYZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZGXYZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ZGXYZ.Location = New System.Drawing.Point(66, 594)
        Me.ZGXYZ.MaxLength = 0
        Me.ZGXYZ.Name = "ZGXYZ"
        Me.ZGXYZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ZGXYZ.Size = New System.Drawing.Size(56, 19)
        Me.ZGXYZ.TabIndex = 103
        Me.ZGXYZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOIRC1
        '
        Me.MOIRC1.AcceptsReturn = True
        Me.MOIRC1.BackColor = System.Drawing.SystemColors.Window
        Me.MOIRC1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MOIRC1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MOIRC1.Location = New System.Drawing.Point(381, 502)
        Me.MOIRC1.MaxLength = 0
        Me.MOIRC1.Name = "MOIRC1"
        Me.MOIRC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MOIRC1.Size = New System.Drawing.Size(56, 19)
        Me.MOIRC1.TabIndex = 245
        Me.MOIRC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MBSGC
        '
        Me.MBSGC.AcceptsReturn = True
        Me.MBSGC.BackColor = System.Drawing.SystemColors.Window
        Me.MBSGC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MBSGC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MBSGC.Location = New System.Drawing.Point(381, 516)
        Me.MBSGC.MaxLength = 0
        Me.MBSGC.Name = "MBSGC"
        Me.MBSGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MBSGC.Size = New System.Drawing.Size(56, 19)
        Me.MBSGC.TabIndex = 244
        Me.MBSGC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOIRC2
        '
        Me.MOIRC2.AcceptsReturn = True
        Me.MOIRC2.BackColor = System.Drawing.SystemColors.Window
        Me.MOIRC2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MOIRC2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MOIRC2.Location = New System.Drawing.Point(381, 529)
        Me.MOIRC2.MaxLength = 0
        Me.MOIRC2.Name = "MOIRC2"
        Me.MOIRC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MOIRC2.Size = New System.Drawing.Size(56, 19)
        Me.MOIRC2.TabIndex = 243
        Me.MOIRC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MNSGAN
        '
        Me.MNSGAN.AcceptsReturn = True
        Me.MNSGAN.BackColor = System.Drawing.SystemColors.Window
        Me.MNSGAN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MNSGAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MNSGAN.Location = New System.Drawing.Point(381, 542)
        Me.MNSGAN.MaxLength = 0
        Me.MNSGAN.Name = "MNSGAN"
        Me.MNSGAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MNSGAN.Size = New System.Drawing.Size(56, 19)
        Me.MNSGAN.TabIndex = 242
        Me.MNSGAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOIRC3
        '
        Me.MOIRC3.AcceptsReturn = True
        Me.MOIRC3.BackColor = System.Drawing.SystemColors.Window
        Me.MOIRC3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MOIRC3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MOIRC3.Location = New System.Drawing.Point(381, 556)
        Me.MOIRC3.MaxLength = 0
        Me.MOIRC3.Name = "MOIRC3"
        Me.MOIRC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MOIRC3.Size = New System.Drawing.Size(56, 19)
        Me.MOIRC3.TabIndex = 241
        Me.MOIRC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MNSGNG
        '
        Me.MNSGNG.AcceptsReturn = True
        Me.MNSGNG.BackColor = System.Drawing.SystemColors.Window
        Me.MNSGNG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MNSGNG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MNSGNG.Location = New System.Drawing.Point(381, 569)
        Me.MNSGNG.MaxLength = 0
        Me.MNSGNG.Name = "MNSGNG"
        Me.MNSGNG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MNSGNG.Size = New System.Drawing.Size(56, 19)
        Me.MNSGNG.TabIndex = 240
        Me.MNSGNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOIRC4
        '
        Me.MOIRC4.AcceptsReturn = True
        Me.MOIRC4.BackColor = System.Drawing.SystemColors.Window
        Me.MOIRC4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MOIRC4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MOIRC4.Location = New System.Drawing.Point(381, 582)
        Me.MOIRC4.MaxLength = 0
        Me.MOIRC4.Name = "MOIRC4"
        Me.MOIRC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MOIRC4.Size = New System.Drawing.Size(56, 19)
        Me.MOIRC4.TabIndex = 239
        Me.MOIRC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MNIRAC
        '
        Me.MNIRAC.AcceptsReturn = True
        Me.MNIRAC.BackColor = System.Drawing.SystemColors.Window
        Me.MNIRAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MNIRAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MNIRAC.Location = New System.Drawing.Point(381, 596)
        Me.MNIRAC.MaxLength = 0
        Me.MNIRAC.Name = "MNIRAC"
        Me.MNIRAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MNIRAC.Size = New System.Drawing.Size(56, 19)
        Me.MNIRAC.TabIndex = 238
        Me.MNIRAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOIRC5
        '
        Me.MOIRC5.AcceptsReturn = True
        Me.MOIRC5.BackColor = System.Drawing.SystemColors.Window
        Me.MOIRC5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MOIRC5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MOIRC5.Location = New System.Drawing.Point(381, 609)
        Me.MOIRC5.MaxLength = 0
        Me.MOIRC5.Name = "MOIRC5"
        Me.MOIRC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MOIRC5.Size = New System.Drawing.Size(56, 19)
        Me.MOIRC5.TabIndex = 237
        Me.MOIRC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CIDAOR
        '
        Me.CIDAOR.AcceptsReturn = True
        Me.CIDAOR.BackColor = System.Drawing.SystemColors.Window
        Me.CIDAOR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CIDAOR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CIDAOR.Location = New System.Drawing.Point(381, 622)
        Me.CIDAOR.MaxLength = 0
        Me.CIDAOR.Name = "CIDAOR"
        Me.CIDAOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIDAOR.Size = New System.Drawing.Size(56, 19)
        Me.CIDAOR.TabIndex = 236
        Me.CIDAOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LCCOT
        '
        Me.LCCOT.AcceptsReturn = True
        Me.LCCOT.BackColor = System.Drawing.SystemColors.Window
        Me.LCCOT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LCCOT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LCCOT.Location = New System.Drawing.Point(732, 597)
        Me.LCCOT.MaxLength = 0
        Me.LCCOT.Name = "LCCOT"
        Me.LCCOT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LCCOT.Size = New System.Drawing.Size(192, 20)
        Me.LCCOT.TabIndex = 235
        '
        'LNCOC
        '
        Me.LNCOC.AcceptsReturn = True
        Me.LNCOC.BackColor = System.Drawing.SystemColors.Window
        Me.LNCOC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNCOC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNCOC.Location = New System.Drawing.Point(732, 618)
        Me.LNCOC.MaxLength = 0
        Me.LNCOC.Name = "LNCOC"
        Me.LNCOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNCOC.Size = New System.Drawing.Size(192, 19)
        Me.LNCOC.TabIndex = 234
        '
        'LNCOS2
        '
        Me.LNCOS2.AcceptsReturn = True
        Me.LNCOS2.BackColor = System.Drawing.SystemColors.Window
        Me.LNCOS2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LNCOS2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LNCOS2.Location = New System.Drawing.Point(732, 638)
        Me.LNCOS2.MaxLength = 0
        Me.LNCOS2.Name = "LNCOS2"
        Me.LNCOS2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LNCOS2.Size = New System.Drawing.Size(192, 19)
        Me.LNCOS2.TabIndex = 233
        '
        'LTAFP
        '
        Me.LTAFP.AcceptsReturn = True
        Me.LTAFP.BackColor = System.Drawing.SystemColors.Window
        Me.LTAFP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTAFP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTAFP.Location = New System.Drawing.Point(69, 51)
        Me.LTAFP.MaxLength = 0
        Me.LTAFP.Name = "LTAFP"
        Me.LTAFP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTAFP.Size = New System.Drawing.Size(232, 19)
        Me.LTAFP.TabIndex = 232
        '
        'LTEVH2
        '
        Me.LTEVH2.AcceptsReturn = True
        Me.LTEVH2.BackColor = System.Drawing.SystemColors.Window
        Me.LTEVH2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTEVH2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTEVH2.Location = New System.Drawing.Point(69, 73)
        Me.LTEVH2.MaxLength = 0
        Me.LTEVH2.Name = "LTEVH2"
        Me.LTEVH2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTEVH2.Size = New System.Drawing.Size(232, 19)
        Me.LTEVH2.TabIndex = 231
        '
        'LTDEAF
        '
        Me.LTDEAF.AcceptsReturn = True
        Me.LTDEAF.BackColor = System.Drawing.SystemColors.Window
        Me.LTDEAF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTDEAF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTDEAF.Location = New System.Drawing.Point(897, 380)
        Me.LTDEAF.MaxLength = 0
        Me.LTDEAF.Name = "LTDEAF"
        Me.LTDEAF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTDEAF.Size = New System.Drawing.Size(90, 19)
        Me.LTDEAF.TabIndex = 230
        '
        'LTDACT
        '
        Me.LTDACT.AcceptsReturn = True
        Me.LTDACT.BackColor = System.Drawing.SystemColors.Window
        Me.LTDACT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTDACT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTDACT.Location = New System.Drawing.Point(68, 95)
        Me.LTDACT.MaxLength = 0
        Me.LTDACT.Name = "LTDACT"
        Me.LTDACT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTDACT.Size = New System.Drawing.Size(233, 19)
        Me.LTDACT.TabIndex = 229
        '
        'NUDOTR
        '
        Me.NUDOTR.AcceptsReturn = True
        Me.NUDOTR.BackColor = System.Drawing.SystemColors.Window
        Me.NUDOTR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NUDOTR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NUDOTR.Location = New System.Drawing.Point(18, 231)
        Me.NUDOTR.MaxLength = 0
        Me.NUDOTR.Name = "NUDOTR"
        Me.NUDOTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NUDOTR.Size = New System.Drawing.Size(24, 19)
        Me.NUDOTR.TabIndex = 228
        Me.NUDOTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CEIRN
        '
        Me.CEIRN.AcceptsReturn = True
        Me.CEIRN.BackColor = System.Drawing.SystemColors.Window
        Me.CEIRN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CEIRN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEIRN.Location = New System.Drawing.Point(381, 742)
        Me.CEIRN.MaxLength = 0
        Me.CEIRN.Name = "CEIRN"
        Me.CEIRN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CEIRN.Size = New System.Drawing.Size(56, 19)
        Me.CEIRN.TabIndex = 227
        Me.CEIRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DPDI4H
        '
        Me.DPDI4H.AcceptsReturn = True
        Me.DPDI4H.BackColor = System.Drawing.SystemColors.Window
        Me.DPDI4H.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DPDI4H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DPDI4H.Location = New System.Drawing.Point(381, 756)
        Me.DPDI4H.MaxLength = 0
        Me.DPDI4H.Name = "DPDI4H"
        Me.DPDI4H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DPDI4H.Size = New System.Drawing.Size(56, 19)
        Me.DPDI4H.TabIndex = 226
        Me.DPDI4H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DPDIMH
        '
        Me.DPDIMH.AcceptsReturn = True
        Me.DPDIMH.BackColor = System.Drawing.SystemColors.Window
        Me.DPDIMH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DPDIMH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DPDIMH.Location = New System.Drawing.Point(381, 769)
        Me.DPDIMH.MaxLength = 0
        Me.DPDIMH.Name = "DPDIMH"
        Me.DPDIMH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DPDIMH.Size = New System.Drawing.Size(56, 19)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region 
End Class
