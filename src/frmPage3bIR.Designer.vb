<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPage3bIR
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = MDIDGI
        MDIDGI.Show()
        'Add any initialization after the InitializeComponent() call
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
    Public WithEvents PagePrecedente As System.Windows.Forms.Button
    Public WithEvents L42C1 As System.Windows.Forms.TextBox
    Public WithEvents L43C1 As System.Windows.Forms.TextBox
    Public WithEvents L44C1 As System.Windows.Forms.TextBox
    Public WithEvents L45C1 As System.Windows.Forms.TextBox
    Public WithEvents L46C1 As System.Windows.Forms.TextBox
    Public WithEvents L47C1 As System.Windows.Forms.TextBox
    Public WithEvents L48C1 As System.Windows.Forms.TextBox
    Public WithEvents L49C1 As System.Windows.Forms.TextBox
    Public WithEvents L50C1 As System.Windows.Forms.TextBox
    Public WithEvents L51C1 As System.Windows.Forms.TextBox
    Public WithEvents L52C1 As System.Windows.Forms.TextBox
    Public WithEvents L53C1 As System.Windows.Forms.TextBox
    Public WithEvents L54C1 As System.Windows.Forms.TextBox
    Public WithEvents L55C1 As System.Windows.Forms.TextBox
    Public WithEvents L56C1 As System.Windows.Forms.TextBox
    Public WithEvents L56C5 As System.Windows.Forms.TextBox
    Public WithEvents L55C5 As System.Windows.Forms.TextBox
    Public WithEvents L54C5 As System.Windows.Forms.TextBox
    Public WithEvents L53C5 As System.Windows.Forms.TextBox
    Public WithEvents L52C5 As System.Windows.Forms.TextBox
    Public WithEvents L51C5 As System.Windows.Forms.TextBox
    Public WithEvents L50C5 As System.Windows.Forms.TextBox
    Public WithEvents L49C5 As System.Windows.Forms.TextBox
    Public WithEvents L48C5 As System.Windows.Forms.TextBox
    Public WithEvents L47C5 As System.Windows.Forms.TextBox
    Public WithEvents L46C5 As System.Windows.Forms.TextBox
    Public WithEvents L45C5 As System.Windows.Forms.TextBox
    Public WithEvents L44C5 As System.Windows.Forms.TextBox
    Public WithEvents L43C5 As System.Windows.Forms.TextBox
    Public WithEvents L42C5 As System.Windows.Forms.TextBox
    Public WithEvents L56C4 As System.Windows.Forms.TextBox
    Public WithEvents L55C4 As System.Windows.Forms.TextBox
    Public WithEvents L54C4 As System.Windows.Forms.TextBox
    Public WithEvents L53C4 As System.Windows.Forms.TextBox
    Public WithEvents L52C4 As System.Windows.Forms.TextBox
    Public WithEvents L51C4 As System.Windows.Forms.TextBox
    Public WithEvents L50C4 As System.Windows.Forms.TextBox
    Public WithEvents L49C4 As System.Windows.Forms.TextBox
    Public WithEvents L48C4 As System.Windows.Forms.TextBox
    Public WithEvents L47C4 As System.Windows.Forms.TextBox
    Public WithEvents L46C4 As System.Windows.Forms.TextBox
    Public WithEvents L45C4 As System.Windows.Forms.TextBox
    Public WithEvents L44C4 As System.Windows.Forms.TextBox
    Public WithEvents L43C4 As System.Windows.Forms.TextBox
    Public WithEvents L42C4 As System.Windows.Forms.TextBox
    Public WithEvents L56C3 As System.Windows.Forms.TextBox
    Public WithEvents L55C3 As System.Windows.Forms.TextBox
    Public WithEvents L54C3 As System.Windows.Forms.TextBox
    Public WithEvents L53C3 As System.Windows.Forms.TextBox
    Public WithEvents L52C3 As System.Windows.Forms.TextBox
    Public WithEvents L51C3 As System.Windows.Forms.TextBox
    Public WithEvents L50C3 As System.Windows.Forms.TextBox
    Public WithEvents L49C3 As System.Windows.Forms.TextBox
    Public WithEvents L48C3 As System.Windows.Forms.TextBox
    Public WithEvents L47C3 As System.Windows.Forms.TextBox
    Public WithEvents L46C3 As System.Windows.Forms.TextBox
    Public WithEvents L45C3 As System.Windows.Forms.TextBox
    Public WithEvents L44C3 As System.Windows.Forms.TextBox
    Public WithEvents L43C3 As System.Windows.Forms.TextBox
    Public WithEvents L42C3 As System.Windows.Forms.TextBox
    Public WithEvents L56C2 As System.Windows.Forms.TextBox
    Public WithEvents L55C2 As System.Windows.Forms.TextBox
    Public WithEvents L54C2 As System.Windows.Forms.TextBox
    Public WithEvents L53C2 As System.Windows.Forms.TextBox
    Public WithEvents L52C2 As System.Windows.Forms.TextBox
    Public WithEvents L51C2 As System.Windows.Forms.TextBox
    Public WithEvents L50C2 As System.Windows.Forms.TextBox
    Public WithEvents L49C2 As System.Windows.Forms.TextBox
    Public WithEvents L48C2 As System.Windows.Forms.TextBox
    Public WithEvents L47C2 As System.Windows.Forms.TextBox
    Public WithEvents L46C2 As System.Windows.Forms.TextBox
    Public WithEvents L45C2 As System.Windows.Forms.TextBox
    Public WithEvents L44C2 As System.Windows.Forms.TextBox
    Public WithEvents L43C2 As System.Windows.Forms.TextBox
    Public WithEvents L42C2 As System.Windows.Forms.TextBox
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents Surface As RectangleShapeArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPage3bIR))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.PagePrecedente = New System.Windows.Forms.Button
        Me.L42C1 = New System.Windows.Forms.TextBox
        Me.L43C1 = New System.Windows.Forms.TextBox
        Me.L44C1 = New System.Windows.Forms.TextBox
        Me.L45C1 = New System.Windows.Forms.TextBox
        Me.L46C1 = New System.Windows.Forms.TextBox
        Me.L47C1 = New System.Windows.Forms.TextBox
        Me.L48C1 = New System.Windows.Forms.TextBox
        Me.L49C1 = New System.Windows.Forms.TextBox
        Me.L50C1 = New System.Windows.Forms.TextBox
        Me.L51C1 = New System.Windows.Forms.TextBox
        Me.L52C1 = New System.Windows.Forms.TextBox
        Me.L53C1 = New System.Windows.Forms.TextBox
        Me.L54C1 = New System.Windows.Forms.TextBox
        Me.L55C1 = New System.Windows.Forms.TextBox
        Me.L56C1 = New System.Windows.Forms.TextBox
        Me.L56C5 = New System.Windows.Forms.TextBox
        Me.L55C5 = New System.Windows.Forms.TextBox
        Me.L54C5 = New System.Windows.Forms.TextBox
        Me.L53C5 = New System.Windows.Forms.TextBox
        Me.L52C5 = New System.Windows.Forms.TextBox
        Me.L51C5 = New System.Windows.Forms.TextBox
        Me.L50C5 = New System.Windows.Forms.TextBox
        Me.L49C5 = New System.Windows.Forms.TextBox
        Me.L48C5 = New System.Windows.Forms.TextBox
        Me.L47C5 = New System.Windows.Forms.TextBox
        Me.L46C5 = New System.Windows.Forms.TextBox
        Me.L45C5 = New System.Windows.Forms.TextBox
        Me.L44C5 = New System.Windows.Forms.TextBox
        Me.L43C5 = New System.Windows.Forms.TextBox
        Me.L42C5 = New System.Windows.Forms.TextBox
        Me.L56C4 = New System.Windows.Forms.TextBox
        Me.L55C4 = New System.Windows.Forms.TextBox
        Me.L54C4 = New System.Windows.Forms.TextBox
        Me.L53C4 = New System.Windows.Forms.TextBox
        Me.L52C4 = New System.Windows.Forms.TextBox
        Me.L51C4 = New System.Windows.Forms.TextBox
        Me.L50C4 = New System.Windows.Forms.TextBox
        Me.L49C4 = New System.Windows.Forms.TextBox
        Me.L48C4 = New System.Windows.Forms.TextBox
        Me.L47C4 = New System.Windows.Forms.TextBox
        Me.L46C4 = New System.Windows.Forms.TextBox
        Me.L45C4 = New System.Windows.Forms.TextBox
        Me.L44C4 = New System.Windows.Forms.TextBox
        Me.L43C4 = New System.Windows.Forms.TextBox
        Me.L42C4 = New System.Windows.Forms.TextBox
        Me.L56C3 = New System.Windows.Forms.TextBox
        Me.L55C3 = New System.Windows.Forms.TextBox
        Me.L54C3 = New System.Windows.Forms.TextBox
        Me.L53C3 = New System.Windows.Forms.TextBox
        Me.L52C3 = New System.Windows.Forms.TextBox
        Me.L51C3 = New System.Windows.Forms.TextBox
        Me.L50C3 = New System.Windows.Forms.TextBox
        Me.L49C3 = New System.Windows.Forms.TextBox
        Me.L48C3 = New System.Windows.Forms.TextBox
        Me.L47C3 = New System.Windows.Forms.TextBox
        Me.L46C3 = New System.Windows.Forms.TextBox
        Me.L45C3 = New System.Windows.Forms.TextBox
        Me.L44C3 = New System.Windows.Forms.TextBox
        Me.L43C3 = New System.Windows.Forms.TextBox
        Me.L42C3 = New System.Windows.Forms.TextBox
        Me.L56C2 = New System.Windows.Forms.TextBox
        Me.L55C2 = New System.Windows.Forms.TextBox
        Me.L54C2 = New System.Windows.Forms.TextBox
        Me.L53C2 = New System.Windows.Forms.TextBox
        Me.L52C2 = New System.Windows.Forms.TextBox
        Me.L51C2 = New System.Windows.Forms.TextBox
        Me.L50C2 = New System.Windows.Forms.TextBox
        Me.L49C2 = New System.Windows.Forms.TextBox
        Me.L48C2 = New System.Windows.Forms.TextBox
        Me.L47C2 = New System.Windows.Forms.TextBox
        Me.L46C2 = New System.Windows.Forms.TextBox
        Me.L45C2 = New System.Windows.Forms.TextBox
        Me.L44C2 = New System.Windows.Forms.TextBox
        Me.L43C2 = New System.Windows.Forms.TextBox
        Me.L42C2 = New System.Windows.Forms.TextBox
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Text = "REDEVABLE"
        Me.ClientSize = New System.Drawing.Size(878, 426)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.ShowInTaskbar = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmPage3bIR"
        '
        'PagePrecedente
        '
        Me.PagePrecedente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PagePrecedente.Text = "< début avis"
        Me.PagePrecedente.Size = New System.Drawing.Size(97, 17)
        Me.PagePrecedente.Location = New System.Drawing.Point(8, 2)
        Me.PagePrecedente.TabIndex = 76
        Me.PagePrecedente.BackColor = System.Drawing.SystemColors.Control
        Me.PagePrecedente.CausesValidation = True
        Me.PagePrecedente.Enabled = True
        Me.PagePrecedente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PagePrecedente.Cursor = System.Windows.Forms.Cursors.Default
        Me.PagePrecedente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PagePrecedente.TabStop = True
        Me.PagePrecedente.Name = "PagePrecedente"
        '
        'L42C1
        '
        Me.L42C1.AutoSize = False
        Me.L42C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42C1.Size = New System.Drawing.Size(347, 18)
        Me.L42C1.Location = New System.Drawing.Point(2, 20)
        Me.L42C1.TabIndex = 75
        Me.L42C1.AcceptsReturn = True
        Me.L42C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L42C1.BackColor = System.Drawing.SystemColors.Window
        Me.L42C1.CausesValidation = True
        Me.L42C1.Enabled = True
        Me.L42C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L42C1.HideSelection = True
        Me.L42C1.ReadOnly = False
        Me.L42C1.MaxLength = 0
        Me.L42C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L42C1.MultiLine = False
        Me.L42C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L42C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L42C1.TabStop = True
        Me.L42C1.Visible = True
        Me.L42C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L42C1.Name = "L42C1"
        '
        'L43C1
        '
        Me.L43C1.AutoSize = False
        Me.L43C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L43C1.Size = New System.Drawing.Size(347, 18)
        Me.L43C1.Location = New System.Drawing.Point(2, 38)
        Me.L43C1.TabIndex = 74
        Me.L43C1.AcceptsReturn = True
        Me.L43C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L43C1.BackColor = System.Drawing.SystemColors.Window
        Me.L43C1.CausesValidation = True
        Me.L43C1.Enabled = True
        Me.L43C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L43C1.HideSelection = True
        Me.L43C1.ReadOnly = False
        Me.L43C1.MaxLength = 0
        Me.L43C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L43C1.MultiLine = False
        Me.L43C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L43C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L43C1.TabStop = True
        Me.L43C1.Visible = True
        Me.L43C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L43C1.Name = "L43C1"
        '
        'L44C1
        '
        Me.L44C1.AutoSize = False
        Me.L44C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L44C1.Size = New System.Drawing.Size(347, 18)
        Me.L44C1.Location = New System.Drawing.Point(2, 56)
        Me.L44C1.TabIndex = 73
        Me.L44C1.AcceptsReturn = True
        Me.L44C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L44C1.BackColor = System.Drawing.SystemColors.Window
        Me.L44C1.CausesValidation = True
        Me.L44C1.Enabled = True
        Me.L44C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L44C1.HideSelection = True
        Me.L44C1.ReadOnly = False
        Me.L44C1.MaxLength = 0
        Me.L44C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L44C1.MultiLine = False
        Me.L44C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L44C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L44C1.TabStop = True
        Me.L44C1.Visible = True
        Me.L44C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L44C1.Name = "L44C1"
        '
        'L45C1
        '
        Me.L45C1.AutoSize = False
        Me.L45C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L45C1.Size = New System.Drawing.Size(347, 18)
        Me.L45C1.Location = New System.Drawing.Point(2, 74)
        Me.L45C1.TabIndex = 72
        Me.L45C1.AcceptsReturn = True
        Me.L45C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L45C1.BackColor = System.Drawing.SystemColors.Window
        Me.L45C1.CausesValidation = True
        Me.L45C1.Enabled = True
        Me.L45C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L45C1.HideSelection = True
        Me.L45C1.ReadOnly = False
        Me.L45C1.MaxLength = 0
        Me.L45C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L45C1.MultiLine = False
        Me.L45C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L45C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L45C1.TabStop = True
        Me.L45C1.Visible = True
        Me.L45C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L45C1.Name = "L45C1"
        '
        'L46C1
        '
        Me.L46C1.AutoSize = False
        Me.L46C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L46C1.Size = New System.Drawing.Size(347, 18)
        Me.L46C1.Location = New System.Drawing.Point(2, 92)
        Me.L46C1.TabIndex = 71
        Me.L46C1.AcceptsReturn = True
        Me.L46C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L46C1.BackColor = System.Drawing.SystemColors.Window
        Me.L46C1.CausesValidation = True
        Me.L46C1.Enabled = True
        Me.L46C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L46C1.HideSelection = True
        Me.L46C1.ReadOnly = False
        Me.L46C1.MaxLength = 0
        Me.L46C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L46C1.MultiLine = False
        Me.L46C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L46C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L46C1.TabStop = True
        Me.L46C1.Visible = True
        Me.L46C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L46C1.Name = "L46C1"
        '
        'L47C1
        '
        Me.L47C1.AutoSize = False
        Me.L47C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L47C1.Size = New System.Drawing.Size(347, 18)
        Me.L47C1.Location = New System.Drawing.Point(2, 110)
        Me.L47C1.TabIndex = 70
        Me.L47C1.AcceptsReturn = True
        Me.L47C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L47C1.BackColor = System.Drawing.SystemColors.Window
        Me.L47C1.CausesValidation = True
        Me.L47C1.Enabled = True
        Me.L47C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L47C1.HideSelection = True
        Me.L47C1.ReadOnly = False
        Me.L47C1.MaxLength = 0
        Me.L47C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L47C1.MultiLine = False
        Me.L47C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L47C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L47C1.TabStop = True
        Me.L47C1.Visible = True
        Me.L47C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L47C1.Name = "L47C1"
        '
        'L48C1
        '
        Me.L48C1.AutoSize = False
        Me.L48C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L48C1.Size = New System.Drawing.Size(347, 18)
        Me.L48C1.Location = New System.Drawing.Point(2, 128)
        Me.L48C1.TabIndex = 69
        Me.L48C1.AcceptsReturn = True
        Me.L48C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L48C1.BackColor = System.Drawing.SystemColors.Window
        Me.L48C1.CausesValidation = True
        Me.L48C1.Enabled = True
        Me.L48C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L48C1.HideSelection = True
        Me.L48C1.ReadOnly = False
        Me.L48C1.MaxLength = 0
        Me.L48C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L48C1.MultiLine = False
        Me.L48C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L48C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L48C1.TabStop = True
        Me.L48C1.Visible = True
        Me.L48C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L48C1.Name = "L48C1"
        '
        'L49C1
        '
        Me.L49C1.AutoSize = False
        Me.L49C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L49C1.Size = New System.Drawing.Size(347, 18)
        Me.L49C1.Location = New System.Drawing.Point(2, 146)
        Me.L49C1.TabIndex = 68
        Me.L49C1.AcceptsReturn = True
        Me.L49C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L49C1.BackColor = System.Drawing.SystemColors.Window
        Me.L49C1.CausesValidation = True
        Me.L49C1.Enabled = True
        Me.L49C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L49C1.HideSelection = True
        Me.L49C1.ReadOnly = False
        Me.L49C1.MaxLength = 0
        Me.L49C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L49C1.MultiLine = False
        Me.L49C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L49C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L49C1.TabStop = True
        Me.L49C1.Visible = True
        Me.L49C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L49C1.Name = "L49C1"
        '
        'L50C1
        '
        Me.L50C1.AutoSize = False
        Me.L50C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L50C1.Size = New System.Drawing.Size(347, 18)
        Me.L50C1.Location = New System.Drawing.Point(2, 164)
        Me.L50C1.TabIndex = 67
        Me.L50C1.AcceptsReturn = True
        Me.L50C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L50C1.BackColor = System.Drawing.SystemColors.Window
        Me.L50C1.CausesValidation = True
        Me.L50C1.Enabled = True
        Me.L50C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L50C1.HideSelection = True
        Me.L50C1.ReadOnly = False
        Me.L50C1.MaxLength = 0
        Me.L50C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L50C1.MultiLine = False
        Me.L50C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L50C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L50C1.TabStop = True
        Me.L50C1.Visible = True
        Me.L50C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L50C1.Name = "L50C1"
        '
        'L51C1
        '
        Me.L51C1.AutoSize = False
        Me.L51C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L51C1.Size = New System.Drawing.Size(347, 18)
        Me.L51C1.Location = New System.Drawing.Point(2, 182)
        Me.L51C1.TabIndex = 66
        Me.L51C1.AcceptsReturn = True
        Me.L51C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L51C1.BackColor = System.Drawing.SystemColors.Window
        Me.L51C1.CausesValidation = True
        Me.L51C1.Enabled = True
        Me.L51C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L51C1.HideSelection = True
        Me.L51C1.ReadOnly = False
        Me.L51C1.MaxLength = 0
        Me.L51C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L51C1.MultiLine = False
        Me.L51C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L51C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L51C1.TabStop = True
        Me.L51C1.Visible = True
        Me.L51C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L51C1.Name = "L51C1"
        '
        'L52C1
        '
        Me.L52C1.AutoSize = False
        Me.L52C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L52C1.Size = New System.Drawing.Size(347, 18)
        Me.L52C1.Location = New System.Drawing.Point(2, 200)
        Me.L52C1.TabIndex = 65
        Me.L52C1.AcceptsReturn = True
        Me.L52C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L52C1.BackColor = System.Drawing.SystemColors.Window
        Me.L52C1.CausesValidation = True
        Me.L52C1.Enabled = True
        Me.L52C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L52C1.HideSelection = True
        Me.L52C1.ReadOnly = False
        Me.L52C1.MaxLength = 0
        Me.L52C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L52C1.MultiLine = False
        Me.L52C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L52C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L52C1.TabStop = True
        Me.L52C1.Visible = True
        Me.L52C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L52C1.Name = "L52C1"
        '
        'L53C1
        '
        Me.L53C1.AutoSize = False
        Me.L53C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L53C1.Size = New System.Drawing.Size(347, 18)
        Me.L53C1.Location = New System.Drawing.Point(2, 218)
        Me.L53C1.TabIndex = 64
        Me.L53C1.AcceptsReturn = True
        Me.L53C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L53C1.BackColor = System.Drawing.SystemColors.Window
        Me.L53C1.CausesValidation = True
        Me.L53C1.Enabled = True
        Me.L53C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L53C1.HideSelection = True
        Me.L53C1.ReadOnly = False
        Me.L53C1.MaxLength = 0
        Me.L53C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L53C1.MultiLine = False
        Me.L53C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L53C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L53C1.TabStop = True
        Me.L53C1.Visible = True
        Me.L53C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L53C1.Name = "L53C1"
        '
        'L54C1
        '
        Me.L54C1.AutoSize = False
        Me.L54C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L54C1.Size = New System.Drawing.Size(347, 18)
        Me.L54C1.Location = New System.Drawing.Point(2, 236)
        Me.L54C1.TabIndex = 63
        Me.L54C1.AcceptsReturn = True
        Me.L54C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L54C1.BackColor = System.Drawing.SystemColors.Window
        Me.L54C1.CausesValidation = True
        Me.L54C1.Enabled = True
        Me.L54C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L54C1.HideSelection = True
        Me.L54C1.ReadOnly = False
        Me.L54C1.MaxLength = 0
        Me.L54C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L54C1.MultiLine = False
        Me.L54C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L54C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L54C1.TabStop = True
        Me.L54C1.Visible = True
        Me.L54C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L54C1.Name = "L54C1"
        '
        'L55C1
        '
        Me.L55C1.AutoSize = False
        Me.L55C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L55C1.Size = New System.Drawing.Size(347, 18)
        Me.L55C1.Location = New System.Drawing.Point(2, 254)
        Me.L55C1.TabIndex = 62
        Me.L55C1.AcceptsReturn = True
        Me.L55C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L55C1.BackColor = System.Drawing.SystemColors.Window
        Me.L55C1.CausesValidation = True
        Me.L55C1.Enabled = True
        Me.L55C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L55C1.HideSelection = True
        Me.L55C1.ReadOnly = False
        Me.L55C1.MaxLength = 0
        Me.L55C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L55C1.MultiLine = False
        Me.L55C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L55C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L55C1.TabStop = True
        Me.L55C1.Visible = True
        Me.L55C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L55C1.Name = "L55C1"
        '
        'L56C1
        '
        Me.L56C1.AutoSize = False
        Me.L56C1.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L56C1.Size = New System.Drawing.Size(347, 18)
        Me.L56C1.Location = New System.Drawing.Point(2, 272)
        Me.L56C1.TabIndex = 61
        Me.L56C1.AcceptsReturn = True
        Me.L56C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L56C1.BackColor = System.Drawing.SystemColors.Window
        Me.L56C1.CausesValidation = True
        Me.L56C1.Enabled = True
        Me.L56C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L56C1.HideSelection = True
        Me.L56C1.ReadOnly = False
        Me.L56C1.MaxLength = 0
        Me.L56C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L56C1.MultiLine = False
        Me.L56C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L56C1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L56C1.TabStop = True
        Me.L56C1.Visible = True
        Me.L56C1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L56C1.Name = "L56C1"
        '
        'L56C5
        '
        Me.L56C5.AutoSize = False
        Me.L56C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L56C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L56C5.Size = New System.Drawing.Size(68, 18)
        Me.L56C5.Location = New System.Drawing.Point(549, 272)
        Me.L56C5.TabIndex = 1
        Me.L56C5.AcceptsReturn = True
        Me.L56C5.BackColor = System.Drawing.SystemColors.Window
        Me.L56C5.CausesValidation = True
        Me.L56C5.Enabled = True
        Me.L56C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L56C5.HideSelection = True
        Me.L56C5.ReadOnly = False
        Me.L56C5.MaxLength = 0
        Me.L56C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L56C5.MultiLine = False
        Me.L56C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L56C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L56C5.TabStop = True
        Me.L56C5.Visible = True
        Me.L56C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L56C5.Name = "L56C5"
        '
        'L55C5
        '
        Me.L55C5.AutoSize = False
        Me.L55C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L55C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L55C5.Size = New System.Drawing.Size(68, 18)
        Me.L55C5.Location = New System.Drawing.Point(549, 254)
        Me.L55C5.TabIndex = 5
        Me.L55C5.AcceptsReturn = True
        Me.L55C5.BackColor = System.Drawing.SystemColors.Window
        Me.L55C5.CausesValidation = True
        Me.L55C5.Enabled = True
        Me.L55C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L55C5.HideSelection = True
        Me.L55C5.ReadOnly = False
        Me.L55C5.MaxLength = 0
        Me.L55C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L55C5.MultiLine = False
        Me.L55C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L55C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L55C5.TabStop = True
        Me.L55C5.Visible = True
        Me.L55C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L55C5.Name = "L55C5"
        '
        'L54C5
        '
        Me.L54C5.AutoSize = False
        Me.L54C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L54C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L54C5.Size = New System.Drawing.Size(68, 18)
        Me.L54C5.Location = New System.Drawing.Point(549, 236)
        Me.L54C5.TabIndex = 9
        Me.L54C5.AcceptsReturn = True
        Me.L54C5.BackColor = System.Drawing.SystemColors.Window
        Me.L54C5.CausesValidation = True
        Me.L54C5.Enabled = True
        Me.L54C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L54C5.HideSelection = True
        Me.L54C5.ReadOnly = False
        Me.L54C5.MaxLength = 0
        Me.L54C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L54C5.MultiLine = False
        Me.L54C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L54C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L54C5.TabStop = True
        Me.L54C5.Visible = True
        Me.L54C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L54C5.Name = "L54C5"
        '
        'L53C5
        '
        Me.L53C5.AutoSize = False
        Me.L53C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L53C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L53C5.Size = New System.Drawing.Size(68, 18)
        Me.L53C5.Location = New System.Drawing.Point(549, 218)
        Me.L53C5.TabIndex = 13
        Me.L53C5.AcceptsReturn = True
        Me.L53C5.BackColor = System.Drawing.SystemColors.Window
        Me.L53C5.CausesValidation = True
        Me.L53C5.Enabled = True
        Me.L53C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L53C5.HideSelection = True
        Me.L53C5.ReadOnly = False
        Me.L53C5.MaxLength = 0
        Me.L53C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L53C5.MultiLine = False
        Me.L53C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L53C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L53C5.TabStop = True
        Me.L53C5.Visible = True
        Me.L53C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L53C5.Name = "L53C5"
        '
        'L52C5
        '
        Me.L52C5.AutoSize = False
        Me.L52C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L52C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L52C5.Size = New System.Drawing.Size(68, 18)
        Me.L52C5.Location = New System.Drawing.Point(549, 200)
        Me.L52C5.TabIndex = 17
        Me.L52C5.AcceptsReturn = True
        Me.L52C5.BackColor = System.Drawing.SystemColors.Window
        Me.L52C5.CausesValidation = True
        Me.L52C5.Enabled = True
        Me.L52C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L52C5.HideSelection = True
        Me.L52C5.ReadOnly = False
        Me.L52C5.MaxLength = 0
        Me.L52C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L52C5.MultiLine = False
        Me.L52C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L52C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L52C5.TabStop = True
        Me.L52C5.Visible = True
        Me.L52C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L52C5.Name = "L52C5"
        '
        'L51C5
        '
        Me.L51C5.AutoSize = False
        Me.L51C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L51C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L51C5.Size = New System.Drawing.Size(68, 18)
        Me.L51C5.Location = New System.Drawing.Point(549, 182)
        Me.L51C5.TabIndex = 21
        Me.L51C5.AcceptsReturn = True
        Me.L51C5.BackColor = System.Drawing.SystemColors.Window
        Me.L51C5.CausesValidation = True
        Me.L51C5.Enabled = True
        Me.L51C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L51C5.HideSelection = True
        Me.L51C5.ReadOnly = False
        Me.L51C5.MaxLength = 0
        Me.L51C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L51C5.MultiLine = False
        Me.L51C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L51C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L51C5.TabStop = True
        Me.L51C5.Visible = True
        Me.L51C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L51C5.Name = "L51C5"
        '
        'L50C5
        '
        Me.L50C5.AutoSize = False
        Me.L50C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L50C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L50C5.Size = New System.Drawing.Size(68, 18)
        Me.L50C5.Location = New System.Drawing.Point(549, 164)
        Me.L50C5.TabIndex = 25
        Me.L50C5.AcceptsReturn = True
        Me.L50C5.BackColor = System.Drawing.SystemColors.Window
        Me.L50C5.CausesValidation = True
        Me.L50C5.Enabled = True
        Me.L50C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L50C5.HideSelection = True
        Me.L50C5.ReadOnly = False
        Me.L50C5.MaxLength = 0
        Me.L50C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L50C5.MultiLine = False
        Me.L50C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L50C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L50C5.TabStop = True
        Me.L50C5.Visible = True
        Me.L50C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L50C5.Name = "L50C5"
        '
        'L49C5
        '
        Me.L49C5.AutoSize = False
        Me.L49C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L49C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L49C5.Size = New System.Drawing.Size(68, 18)
        Me.L49C5.Location = New System.Drawing.Point(549, 146)
        Me.L49C5.TabIndex = 29
        Me.L49C5.AcceptsReturn = True
        Me.L49C5.BackColor = System.Drawing.SystemColors.Window
        Me.L49C5.CausesValidation = True
        Me.L49C5.Enabled = True
        Me.L49C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L49C5.HideSelection = True
        Me.L49C5.ReadOnly = False
        Me.L49C5.MaxLength = 0
        Me.L49C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L49C5.MultiLine = False
        Me.L49C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L49C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L49C5.TabStop = True
        Me.L49C5.Visible = True
        Me.L49C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L49C5.Name = "L49C5"
        '
        'L48C5
        '
        Me.L48C5.AutoSize = False
        Me.L48C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L48C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L48C5.Size = New System.Drawing.Size(68, 18)
        Me.L48C5.Location = New System.Drawing.Point(549, 128)
        Me.L48C5.TabIndex = 33
        Me.L48C5.AcceptsReturn = True
        Me.L48C5.BackColor = System.Drawing.SystemColors.Window
        Me.L48C5.CausesValidation = True
        Me.L48C5.Enabled = True
        Me.L48C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L48C5.HideSelection = True
        Me.L48C5.ReadOnly = False
        Me.L48C5.MaxLength = 0
        Me.L48C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L48C5.MultiLine = False
        Me.L48C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L48C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L48C5.TabStop = True
        Me.L48C5.Visible = True
        Me.L48C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L48C5.Name = "L48C5"
        '
        'L47C5
        '
        Me.L47C5.AutoSize = False
        Me.L47C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L47C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L47C5.Size = New System.Drawing.Size(68, 18)
        Me.L47C5.Location = New System.Drawing.Point(549, 110)
        Me.L47C5.TabIndex = 37
        Me.L47C5.AcceptsReturn = True
        Me.L47C5.BackColor = System.Drawing.SystemColors.Window
        Me.L47C5.CausesValidation = True
        Me.L47C5.Enabled = True
        Me.L47C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L47C5.HideSelection = True
        Me.L47C5.ReadOnly = False
        Me.L47C5.MaxLength = 0
        Me.L47C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L47C5.MultiLine = False
        Me.L47C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L47C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L47C5.TabStop = True
        Me.L47C5.Visible = True
        Me.L47C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L47C5.Name = "L47C5"
        '
        'L46C5
        '
        Me.L46C5.AutoSize = False
        Me.L46C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L46C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L46C5.Size = New System.Drawing.Size(68, 18)
        Me.L46C5.Location = New System.Drawing.Point(549, 92)
        Me.L46C5.TabIndex = 41
        Me.L46C5.AcceptsReturn = True
        Me.L46C5.BackColor = System.Drawing.SystemColors.Window
        Me.L46C5.CausesValidation = True
        Me.L46C5.Enabled = True
        Me.L46C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L46C5.HideSelection = True
        Me.L46C5.ReadOnly = False
        Me.L46C5.MaxLength = 0
        Me.L46C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L46C5.MultiLine = False
        Me.L46C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L46C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L46C5.TabStop = True
        Me.L46C5.Visible = True
        Me.L46C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L46C5.Name = "L46C5"
        '
        'L45C5
        '
        Me.L45C5.AutoSize = False
        Me.L45C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L45C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L45C5.Size = New System.Drawing.Size(68, 18)
        Me.L45C5.Location = New System.Drawing.Point(549, 74)
        Me.L45C5.TabIndex = 45
        Me.L45C5.AcceptsReturn = True
        Me.L45C5.BackColor = System.Drawing.SystemColors.Window
        Me.L45C5.CausesValidation = True
        Me.L45C5.Enabled = True
        Me.L45C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L45C5.HideSelection = True
        Me.L45C5.ReadOnly = False
        Me.L45C5.MaxLength = 0
        Me.L45C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L45C5.MultiLine = False
        Me.L45C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L45C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L45C5.TabStop = True
        Me.L45C5.Visible = True
        Me.L45C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L45C5.Name = "L45C5"
        '
        'L44C5
        '
        Me.L44C5.AutoSize = False
        Me.L44C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L44C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L44C5.Size = New System.Drawing.Size(68, 18)
        Me.L44C5.Location = New System.Drawing.Point(549, 56)
        Me.L44C5.TabIndex = 49
        Me.L44C5.AcceptsReturn = True
        Me.L44C5.BackColor = System.Drawing.SystemColors.Window
        Me.L44C5.CausesValidation = True
        Me.L44C5.Enabled = True
        Me.L44C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L44C5.HideSelection = True
        Me.L44C5.ReadOnly = False
        Me.L44C5.MaxLength = 0
        Me.L44C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L44C5.MultiLine = False
        Me.L44C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L44C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L44C5.TabStop = True
        Me.L44C5.Visible = True
        Me.L44C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L44C5.Name = "L44C5"
        '
        'L43C5
        '
        Me.L43C5.AutoSize = False
        Me.L43C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L43C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L43C5.Size = New System.Drawing.Size(68, 18)
        Me.L43C5.Location = New System.Drawing.Point(549, 38)
        Me.L43C5.TabIndex = 53
        Me.L43C5.AcceptsReturn = True
        Me.L43C5.BackColor = System.Drawing.SystemColors.Window
        Me.L43C5.CausesValidation = True
        Me.L43C5.Enabled = True
        Me.L43C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L43C5.HideSelection = True
        Me.L43C5.ReadOnly = False
        Me.L43C5.MaxLength = 0
        Me.L43C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L43C5.MultiLine = False
        Me.L43C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L43C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L43C5.TabStop = True
        Me.L43C5.Visible = True
        Me.L43C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L43C5.Name = "L43C5"
        '
        'L42C5
        '
        Me.L42C5.AutoSize = False
        Me.L42C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L42C5.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42C5.Size = New System.Drawing.Size(68, 18)
        Me.L42C5.Location = New System.Drawing.Point(549, 20)
        Me.L42C5.TabIndex = 57
        Me.L42C5.AcceptsReturn = True
        Me.L42C5.BackColor = System.Drawing.SystemColors.Window
        Me.L42C5.CausesValidation = True
        Me.L42C5.Enabled = True
        Me.L42C5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L42C5.HideSelection = True
        Me.L42C5.ReadOnly = False
        Me.L42C5.MaxLength = 0
        Me.L42C5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L42C5.MultiLine = False
        Me.L42C5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L42C5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L42C5.TabStop = True
        Me.L42C5.Visible = True
        Me.L42C5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L42C5.Name = "L42C5"
        '
        'L56C4
        '
        Me.L56C4.AutoSize = False
        Me.L56C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L56C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L56C4.Size = New System.Drawing.Size(68, 18)
        Me.L56C4.Location = New System.Drawing.Point(482, 272)
        Me.L56C4.TabIndex = 2
        Me.L56C4.AcceptsReturn = True
        Me.L56C4.BackColor = System.Drawing.SystemColors.Window
        Me.L56C4.CausesValidation = True
        Me.L56C4.Enabled = True
        Me.L56C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L56C4.HideSelection = True
        Me.L56C4.ReadOnly = False
        Me.L56C4.MaxLength = 0
        Me.L56C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L56C4.MultiLine = False
        Me.L56C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L56C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L56C4.TabStop = True
        Me.L56C4.Visible = True
        Me.L56C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L56C4.Name = "L56C4"
        '
        'L55C4
        '
        Me.L55C4.AutoSize = False
        Me.L55C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L55C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L55C4.Size = New System.Drawing.Size(68, 18)
        Me.L55C4.Location = New System.Drawing.Point(482, 254)
        Me.L55C4.TabIndex = 6
        Me.L55C4.AcceptsReturn = True
        Me.L55C4.BackColor = System.Drawing.SystemColors.Window
        Me.L55C4.CausesValidation = True
        Me.L55C4.Enabled = True
        Me.L55C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L55C4.HideSelection = True
        Me.L55C4.ReadOnly = False
        Me.L55C4.MaxLength = 0
        Me.L55C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L55C4.MultiLine = False
        Me.L55C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L55C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L55C4.TabStop = True
        Me.L55C4.Visible = True
        Me.L55C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L55C4.Name = "L55C4"
        '
        'L54C4
        '
        Me.L54C4.AutoSize = False
        Me.L54C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L54C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L54C4.Size = New System.Drawing.Size(68, 18)
        Me.L54C4.Location = New System.Drawing.Point(482, 236)
        Me.L54C4.TabIndex = 10
        Me.L54C4.AcceptsReturn = True
        Me.L54C4.BackColor = System.Drawing.SystemColors.Window
        Me.L54C4.CausesValidation = True
        Me.L54C4.Enabled = True
        Me.L54C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L54C4.HideSelection = True
        Me.L54C4.ReadOnly = False
        Me.L54C4.MaxLength = 0
        Me.L54C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L54C4.MultiLine = False
        Me.L54C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L54C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L54C4.TabStop = True
        Me.L54C4.Visible = True
        Me.L54C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L54C4.Name = "L54C4"
        '
        'L53C4
        '
        Me.L53C4.AutoSize = False
        Me.L53C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L53C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L53C4.Size = New System.Drawing.Size(68, 18)
        Me.L53C4.Location = New System.Drawing.Point(482, 218)
        Me.L53C4.TabIndex = 14
        Me.L53C4.AcceptsReturn = True
        Me.L53C4.BackColor = System.Drawing.SystemColors.Window
        Me.L53C4.CausesValidation = True
        Me.L53C4.Enabled = True
        Me.L53C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L53C4.HideSelection = True
        Me.L53C4.ReadOnly = False
        Me.L53C4.MaxLength = 0
        Me.L53C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L53C4.MultiLine = False
        Me.L53C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L53C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L53C4.TabStop = True
        Me.L53C4.Visible = True
        Me.L53C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L53C4.Name = "L53C4"
        '
        'L52C4
        '
        Me.L52C4.AutoSize = False
        Me.L52C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L52C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L52C4.Size = New System.Drawing.Size(68, 18)
        Me.L52C4.Location = New System.Drawing.Point(482, 200)
        Me.L52C4.TabIndex = 18
        Me.L52C4.AcceptsReturn = True
        Me.L52C4.BackColor = System.Drawing.SystemColors.Window
        Me.L52C4.CausesValidation = True
        Me.L52C4.Enabled = True
        Me.L52C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L52C4.HideSelection = True
        Me.L52C4.ReadOnly = False
        Me.L52C4.MaxLength = 0
        Me.L52C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L52C4.MultiLine = False
        Me.L52C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L52C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L52C4.TabStop = True
        Me.L52C4.Visible = True
        Me.L52C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L52C4.Name = "L52C4"
        '
        'L51C4
        '
        Me.L51C4.AutoSize = False
        Me.L51C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L51C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L51C4.Size = New System.Drawing.Size(68, 18)
        Me.L51C4.Location = New System.Drawing.Point(482, 182)
        Me.L51C4.TabIndex = 22
        Me.L51C4.AcceptsReturn = True
        Me.L51C4.BackColor = System.Drawing.SystemColors.Window
        Me.L51C4.CausesValidation = True
        Me.L51C4.Enabled = True
        Me.L51C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L51C4.HideSelection = True
        Me.L51C4.ReadOnly = False
        Me.L51C4.MaxLength = 0
        Me.L51C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L51C4.MultiLine = False
        Me.L51C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L51C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L51C4.TabStop = True
        Me.L51C4.Visible = True
        Me.L51C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L51C4.Name = "L51C4"
        '
        'L50C4
        '
        Me.L50C4.AutoSize = False
        Me.L50C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L50C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L50C4.Size = New System.Drawing.Size(68, 18)
        Me.L50C4.Location = New System.Drawing.Point(482, 164)
        Me.L50C4.TabIndex = 26
        Me.L50C4.AcceptsReturn = True
        Me.L50C4.BackColor = System.Drawing.SystemColors.Window
        Me.L50C4.CausesValidation = True
        Me.L50C4.Enabled = True
        Me.L50C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L50C4.HideSelection = True
        Me.L50C4.ReadOnly = False
        Me.L50C4.MaxLength = 0
        Me.L50C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L50C4.MultiLine = False
        Me.L50C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L50C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L50C4.TabStop = True
        Me.L50C4.Visible = True
        Me.L50C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L50C4.Name = "L50C4"
        '
        'L49C4
        '
        Me.L49C4.AutoSize = False
        Me.L49C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L49C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L49C4.Size = New System.Drawing.Size(68, 18)
        Me.L49C4.Location = New System.Drawing.Point(482, 146)
        Me.L49C4.TabIndex = 30
        Me.L49C4.AcceptsReturn = True
        Me.L49C4.BackColor = System.Drawing.SystemColors.Window
        Me.L49C4.CausesValidation = True
        Me.L49C4.Enabled = True
        Me.L49C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L49C4.HideSelection = True
        Me.L49C4.ReadOnly = False
        Me.L49C4.MaxLength = 0
        Me.L49C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L49C4.MultiLine = False
        Me.L49C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L49C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L49C4.TabStop = True
        Me.L49C4.Visible = True
        Me.L49C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L49C4.Name = "L49C4"
        '
        'L48C4
        '
        Me.L48C4.AutoSize = False
        Me.L48C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L48C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L48C4.Size = New System.Drawing.Size(68, 18)
        Me.L48C4.Location = New System.Drawing.Point(482, 128)
        Me.L48C4.TabIndex = 34
        Me.L48C4.AcceptsReturn = True
        Me.L48C4.BackColor = System.Drawing.SystemColors.Window
        Me.L48C4.CausesValidation = True
        Me.L48C4.Enabled = True
        Me.L48C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L48C4.HideSelection = True
        Me.L48C4.ReadOnly = False
        Me.L48C4.MaxLength = 0
        Me.L48C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L48C4.MultiLine = False
        Me.L48C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L48C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L48C4.TabStop = True
        Me.L48C4.Visible = True
        Me.L48C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L48C4.Name = "L48C4"
        '
        'L47C4
        '
        Me.L47C4.AutoSize = False
        Me.L47C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L47C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L47C4.Size = New System.Drawing.Size(68, 18)
        Me.L47C4.Location = New System.Drawing.Point(482, 110)
        Me.L47C4.TabIndex = 38
        Me.L47C4.AcceptsReturn = True
        Me.L47C4.BackColor = System.Drawing.SystemColors.Window
        Me.L47C4.CausesValidation = True
        Me.L47C4.Enabled = True
        Me.L47C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L47C4.HideSelection = True
        Me.L47C4.ReadOnly = False
        Me.L47C4.MaxLength = 0
        Me.L47C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L47C4.MultiLine = False
        Me.L47C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L47C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L47C4.TabStop = True
        Me.L47C4.Visible = True
        Me.L47C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L47C4.Name = "L47C4"
        '
        'L46C4
        '
        Me.L46C4.AutoSize = False
        Me.L46C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L46C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L46C4.Size = New System.Drawing.Size(68, 18)
        Me.L46C4.Location = New System.Drawing.Point(482, 92)
        Me.L46C4.TabIndex = 42
        Me.L46C4.AcceptsReturn = True
        Me.L46C4.BackColor = System.Drawing.SystemColors.Window
        Me.L46C4.CausesValidation = True
        Me.L46C4.Enabled = True
        Me.L46C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L46C4.HideSelection = True
        Me.L46C4.ReadOnly = False
        Me.L46C4.MaxLength = 0
        Me.L46C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L46C4.MultiLine = False
        Me.L46C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L46C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L46C4.TabStop = True
        Me.L46C4.Visible = True
        Me.L46C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L46C4.Name = "L46C4"
        '
        'L45C4
        '
        Me.L45C4.AutoSize = False
        Me.L45C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L45C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L45C4.Size = New System.Drawing.Size(68, 18)
        Me.L45C4.Location = New System.Drawing.Point(482, 74)
        Me.L45C4.TabIndex = 46
        Me.L45C4.AcceptsReturn = True
        Me.L45C4.BackColor = System.Drawing.SystemColors.Window
        Me.L45C4.CausesValidation = True
        Me.L45C4.Enabled = True
        Me.L45C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L45C4.HideSelection = True
        Me.L45C4.ReadOnly = False
        Me.L45C4.MaxLength = 0
        Me.L45C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L45C4.MultiLine = False
        Me.L45C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L45C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L45C4.TabStop = True
        Me.L45C4.Visible = True
        Me.L45C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L45C4.Name = "L45C4"
        '
        'L44C4
        '
        Me.L44C4.AutoSize = False
        Me.L44C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L44C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L44C4.Size = New System.Drawing.Size(68, 18)
        Me.L44C4.Location = New System.Drawing.Point(482, 56)
        Me.L44C4.TabIndex = 50
        Me.L44C4.AcceptsReturn = True
        Me.L44C4.BackColor = System.Drawing.SystemColors.Window
        Me.L44C4.CausesValidation = True
        Me.L44C4.Enabled = True
        Me.L44C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L44C4.HideSelection = True
        Me.L44C4.ReadOnly = False
        Me.L44C4.MaxLength = 0
        Me.L44C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L44C4.MultiLine = False
        Me.L44C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L44C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L44C4.TabStop = True
        Me.L44C4.Visible = True
        Me.L44C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L44C4.Name = "L44C4"
        '
        'L43C4
        '
        Me.L43C4.AutoSize = False
        Me.L43C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L43C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L43C4.Size = New System.Drawing.Size(68, 18)
        Me.L43C4.Location = New System.Drawing.Point(482, 38)
        Me.L43C4.TabIndex = 54
        Me.L43C4.AcceptsReturn = True
        Me.L43C4.BackColor = System.Drawing.SystemColors.Window
        Me.L43C4.CausesValidation = True
        Me.L43C4.Enabled = True
        Me.L43C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L43C4.HideSelection = True
        Me.L43C4.ReadOnly = False
        Me.L43C4.MaxLength = 0
        Me.L43C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L43C4.MultiLine = False
        Me.L43C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L43C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L43C4.TabStop = True
        Me.L43C4.Visible = True
        Me.L43C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L43C4.Name = "L43C4"
        '
        'L42C4
        '
        Me.L42C4.AutoSize = False
        Me.L42C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L42C4.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42C4.Size = New System.Drawing.Size(68, 18)
        Me.L42C4.Location = New System.Drawing.Point(482, 20)
        Me.L42C4.TabIndex = 58
        Me.L42C4.AcceptsReturn = True
        Me.L42C4.BackColor = System.Drawing.SystemColors.Window
        Me.L42C4.CausesValidation = True
        Me.L42C4.Enabled = True
        Me.L42C4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L42C4.HideSelection = True
        Me.L42C4.ReadOnly = False
        Me.L42C4.MaxLength = 0
        Me.L42C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L42C4.MultiLine = False
        Me.L42C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L42C4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L42C4.TabStop = True
        Me.L42C4.Visible = True
        Me.L42C4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L42C4.Name = "L42C4"
        '
        'L56C3
        '
        Me.L56C3.AutoSize = False
        Me.L56C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L56C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L56C3.Size = New System.Drawing.Size(68, 18)
        Me.L56C3.Location = New System.Drawing.Point(415, 272)
        Me.L56C3.TabIndex = 3
        Me.L56C3.AcceptsReturn = True
        Me.L56C3.BackColor = System.Drawing.SystemColors.Window
        Me.L56C3.CausesValidation = True
        Me.L56C3.Enabled = True
        Me.L56C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L56C3.HideSelection = True
        Me.L56C3.ReadOnly = False
        Me.L56C3.MaxLength = 0
        Me.L56C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L56C3.MultiLine = False
        Me.L56C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L56C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L56C3.TabStop = True
        Me.L56C3.Visible = True
        Me.L56C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L56C3.Name = "L56C3"
        '
        'L55C3
        '
        Me.L55C3.AutoSize = False
        Me.L55C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L55C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L55C3.Size = New System.Drawing.Size(68, 18)
        Me.L55C3.Location = New System.Drawing.Point(415, 254)
        Me.L55C3.TabIndex = 7
        Me.L55C3.AcceptsReturn = True
        Me.L55C3.BackColor = System.Drawing.SystemColors.Window
        Me.L55C3.CausesValidation = True
        Me.L55C3.Enabled = True
        Me.L55C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L55C3.HideSelection = True
        Me.L55C3.ReadOnly = False
        Me.L55C3.MaxLength = 0
        Me.L55C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L55C3.MultiLine = False
        Me.L55C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L55C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L55C3.TabStop = True
        Me.L55C3.Visible = True
        Me.L55C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L55C3.Name = "L55C3"
        '
        'L54C3
        '
        Me.L54C3.AutoSize = False
        Me.L54C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L54C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L54C3.Size = New System.Drawing.Size(68, 18)
        Me.L54C3.Location = New System.Drawing.Point(415, 236)
        Me.L54C3.TabIndex = 11
        Me.L54C3.AcceptsReturn = True
        Me.L54C3.BackColor = System.Drawing.SystemColors.Window
        Me.L54C3.CausesValidation = True
        Me.L54C3.Enabled = True
        Me.L54C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L54C3.HideSelection = True
        Me.L54C3.ReadOnly = False
        Me.L54C3.MaxLength = 0
        Me.L54C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L54C3.MultiLine = False
        Me.L54C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L54C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L54C3.TabStop = True
        Me.L54C3.Visible = True
        Me.L54C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L54C3.Name = "L54C3"
        '
        'L53C3
        '
        Me.L53C3.AutoSize = False
        Me.L53C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L53C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L53C3.Size = New System.Drawing.Size(68, 18)
        Me.L53C3.Location = New System.Drawing.Point(415, 218)
        Me.L53C3.TabIndex = 15
        Me.L53C3.AcceptsReturn = True
        Me.L53C3.BackColor = System.Drawing.SystemColors.Window
        Me.L53C3.CausesValidation = True
        Me.L53C3.Enabled = True
        Me.L53C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L53C3.HideSelection = True
        Me.L53C3.ReadOnly = False
        Me.L53C3.MaxLength = 0
        Me.L53C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L53C3.MultiLine = False
        Me.L53C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L53C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L53C3.TabStop = True
        Me.L53C3.Visible = True
        Me.L53C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L53C3.Name = "L53C3"
        '
        'L52C3
        '
        Me.L52C3.AutoSize = False
        Me.L52C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L52C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L52C3.Size = New System.Drawing.Size(68, 18)
        Me.L52C3.Location = New System.Drawing.Point(415, 200)
        Me.L52C3.TabIndex = 19
        Me.L52C3.AcceptsReturn = True
        Me.L52C3.BackColor = System.Drawing.SystemColors.Window
        Me.L52C3.CausesValidation = True
        Me.L52C3.Enabled = True
        Me.L52C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L52C3.HideSelection = True
        Me.L52C3.ReadOnly = False
        Me.L52C3.MaxLength = 0
        Me.L52C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L52C3.MultiLine = False
        Me.L52C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L52C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L52C3.TabStop = True
        Me.L52C3.Visible = True
        Me.L52C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L52C3.Name = "L52C3"
        '
        'L51C3
        '
        Me.L51C3.AutoSize = False
        Me.L51C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L51C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L51C3.Size = New System.Drawing.Size(68, 18)
        Me.L51C3.Location = New System.Drawing.Point(415, 182)
        Me.L51C3.TabIndex = 23
        Me.L51C3.AcceptsReturn = True
        Me.L51C3.BackColor = System.Drawing.SystemColors.Window
        Me.L51C3.CausesValidation = True
        Me.L51C3.Enabled = True
        Me.L51C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L51C3.HideSelection = True
        Me.L51C3.ReadOnly = False
        Me.L51C3.MaxLength = 0
        Me.L51C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L51C3.MultiLine = False
        Me.L51C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L51C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L51C3.TabStop = True
        Me.L51C3.Visible = True
        Me.L51C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L51C3.Name = "L51C3"
        '
        'L50C3
        '
        Me.L50C3.AutoSize = False
        Me.L50C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L50C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L50C3.Size = New System.Drawing.Size(68, 18)
        Me.L50C3.Location = New System.Drawing.Point(415, 164)
        Me.L50C3.TabIndex = 27
        Me.L50C3.AcceptsReturn = True
        Me.L50C3.BackColor = System.Drawing.SystemColors.Window
        Me.L50C3.CausesValidation = True
        Me.L50C3.Enabled = True
        Me.L50C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L50C3.HideSelection = True
        Me.L50C3.ReadOnly = False
        Me.L50C3.MaxLength = 0
        Me.L50C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L50C3.MultiLine = False
        Me.L50C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L50C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L50C3.TabStop = True
        Me.L50C3.Visible = True
        Me.L50C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L50C3.Name = "L50C3"
        '
        'L49C3
        '
        Me.L49C3.AutoSize = False
        Me.L49C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L49C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L49C3.Size = New System.Drawing.Size(68, 18)
        Me.L49C3.Location = New System.Drawing.Point(415, 146)
        Me.L49C3.TabIndex = 31
        Me.L49C3.AcceptsReturn = True
        Me.L49C3.BackColor = System.Drawing.SystemColors.Window
        Me.L49C3.CausesValidation = True
        Me.L49C3.Enabled = True
        Me.L49C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L49C3.HideSelection = True
        Me.L49C3.ReadOnly = False
        Me.L49C3.MaxLength = 0
        Me.L49C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L49C3.MultiLine = False
        Me.L49C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L49C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L49C3.TabStop = True
        Me.L49C3.Visible = True
        Me.L49C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L49C3.Name = "L49C3"
        '
        'L48C3
        '
        Me.L48C3.AutoSize = False
        Me.L48C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L48C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L48C3.Size = New System.Drawing.Size(68, 18)
        Me.L48C3.Location = New System.Drawing.Point(415, 128)
        Me.L48C3.TabIndex = 35
        Me.L48C3.AcceptsReturn = True
        Me.L48C3.BackColor = System.Drawing.SystemColors.Window
        Me.L48C3.CausesValidation = True
        Me.L48C3.Enabled = True
        Me.L48C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L48C3.HideSelection = True
        Me.L48C3.ReadOnly = False
        Me.L48C3.MaxLength = 0
        Me.L48C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L48C3.MultiLine = False
        Me.L48C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L48C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L48C3.TabStop = True
        Me.L48C3.Visible = True
        Me.L48C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L48C3.Name = "L48C3"
        '
        'L47C3
        '
        Me.L47C3.AutoSize = False
        Me.L47C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L47C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L47C3.Size = New System.Drawing.Size(68, 18)
        Me.L47C3.Location = New System.Drawing.Point(415, 110)
        Me.L47C3.TabIndex = 39
        Me.L47C3.AcceptsReturn = True
        Me.L47C3.BackColor = System.Drawing.SystemColors.Window
        Me.L47C3.CausesValidation = True
        Me.L47C3.Enabled = True
        Me.L47C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L47C3.HideSelection = True
        Me.L47C3.ReadOnly = False
        Me.L47C3.MaxLength = 0
        Me.L47C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L47C3.MultiLine = False
        Me.L47C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L47C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L47C3.TabStop = True
        Me.L47C3.Visible = True
        Me.L47C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L47C3.Name = "L47C3"
        '
        'L46C3
        '
        Me.L46C3.AutoSize = False
        Me.L46C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L46C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L46C3.Size = New System.Drawing.Size(68, 18)
        Me.L46C3.Location = New System.Drawing.Point(415, 92)
        Me.L46C3.TabIndex = 43
        Me.L46C3.AcceptsReturn = True
        Me.L46C3.BackColor = System.Drawing.SystemColors.Window
        Me.L46C3.CausesValidation = True
        Me.L46C3.Enabled = True
        Me.L46C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L46C3.HideSelection = True
        Me.L46C3.ReadOnly = False
        Me.L46C3.MaxLength = 0
        Me.L46C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L46C3.MultiLine = False
        Me.L46C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L46C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L46C3.TabStop = True
        Me.L46C3.Visible = True
        Me.L46C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L46C3.Name = "L46C3"
        '
        'L45C3
        '
        Me.L45C3.AutoSize = False
        Me.L45C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L45C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L45C3.Size = New System.Drawing.Size(68, 18)
        Me.L45C3.Location = New System.Drawing.Point(415, 74)
        Me.L45C3.TabIndex = 47
        Me.L45C3.AcceptsReturn = True
        Me.L45C3.BackColor = System.Drawing.SystemColors.Window
        Me.L45C3.CausesValidation = True
        Me.L45C3.Enabled = True
        Me.L45C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L45C3.HideSelection = True
        Me.L45C3.ReadOnly = False
        Me.L45C3.MaxLength = 0
        Me.L45C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L45C3.MultiLine = False
        Me.L45C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L45C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L45C3.TabStop = True
        Me.L45C3.Visible = True
        Me.L45C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L45C3.Name = "L45C3"
        '
        'L44C3
        '
        Me.L44C3.AutoSize = False
        Me.L44C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L44C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L44C3.Size = New System.Drawing.Size(68, 18)
        Me.L44C3.Location = New System.Drawing.Point(415, 56)
        Me.L44C3.TabIndex = 51
        Me.L44C3.AcceptsReturn = True
        Me.L44C3.BackColor = System.Drawing.SystemColors.Window
        Me.L44C3.CausesValidation = True
        Me.L44C3.Enabled = True
        Me.L44C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L44C3.HideSelection = True
        Me.L44C3.ReadOnly = False
        Me.L44C3.MaxLength = 0
        Me.L44C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L44C3.MultiLine = False
        Me.L44C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L44C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L44C3.TabStop = True
        Me.L44C3.Visible = True
        Me.L44C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L44C3.Name = "L44C3"
        '
        'L43C3
        '
        Me.L43C3.AutoSize = False
        Me.L43C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L43C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L43C3.Size = New System.Drawing.Size(68, 18)
        Me.L43C3.Location = New System.Drawing.Point(415, 38)
        Me.L43C3.TabIndex = 55
        Me.L43C3.AcceptsReturn = True
        Me.L43C3.BackColor = System.Drawing.SystemColors.Window
        Me.L43C3.CausesValidation = True
        Me.L43C3.Enabled = True
        Me.L43C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L43C3.HideSelection = True
        Me.L43C3.ReadOnly = False
        Me.L43C3.MaxLength = 0
        Me.L43C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L43C3.MultiLine = False
        Me.L43C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L43C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L43C3.TabStop = True
        Me.L43C3.Visible = True
        Me.L43C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L43C3.Name = "L43C3"
        '
        'L42C3
        '
        Me.L42C3.AutoSize = False
        Me.L42C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L42C3.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42C3.Size = New System.Drawing.Size(68, 18)
        Me.L42C3.Location = New System.Drawing.Point(415, 20)
        Me.L42C3.TabIndex = 59
        Me.L42C3.AcceptsReturn = True
        Me.L42C3.BackColor = System.Drawing.SystemColors.Window
        Me.L42C3.CausesValidation = True
        Me.L42C3.Enabled = True
        Me.L42C3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L42C3.HideSelection = True
        Me.L42C3.ReadOnly = False
        Me.L42C3.MaxLength = 0
        Me.L42C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L42C3.MultiLine = False
        Me.L42C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L42C3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L42C3.TabStop = True
        Me.L42C3.Visible = True
        Me.L42C3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L42C3.Name = "L42C3"
        '
        'L56C2
        '
        Me.L56C2.AutoSize = False
        Me.L56C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L56C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L56C2.Size = New System.Drawing.Size(68, 18)
        Me.L56C2.Location = New System.Drawing.Point(347, 272)
        Me.L56C2.TabIndex = 4
        Me.L56C2.AcceptsReturn = True
        Me.L56C2.BackColor = System.Drawing.SystemColors.Window
        Me.L56C2.CausesValidation = True
        Me.L56C2.Enabled = True
        Me.L56C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L56C2.HideSelection = True
        Me.L56C2.ReadOnly = False
        Me.L56C2.MaxLength = 0
        Me.L56C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L56C2.MultiLine = False
        Me.L56C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L56C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L56C2.TabStop = True
        Me.L56C2.Visible = True
        Me.L56C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L56C2.Name = "L56C2"
        '
        'L55C2
        '
        Me.L55C2.AutoSize = False
        Me.L55C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L55C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L55C2.Size = New System.Drawing.Size(68, 18)
        Me.L55C2.Location = New System.Drawing.Point(347, 254)
        Me.L55C2.TabIndex = 8
        Me.L55C2.AcceptsReturn = True
        Me.L55C2.BackColor = System.Drawing.SystemColors.Window
        Me.L55C2.CausesValidation = True
        Me.L55C2.Enabled = True
        Me.L55C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L55C2.HideSelection = True
        Me.L55C2.ReadOnly = False
        Me.L55C2.MaxLength = 0
        Me.L55C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L55C2.MultiLine = False
        Me.L55C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L55C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L55C2.TabStop = True
        Me.L55C2.Visible = True
        Me.L55C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L55C2.Name = "L55C2"
        '
        'L54C2
        '
        Me.L54C2.AutoSize = False
        Me.L54C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L54C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L54C2.Size = New System.Drawing.Size(68, 18)
        Me.L54C2.Location = New System.Drawing.Point(347, 236)
        Me.L54C2.TabIndex = 12
        Me.L54C2.AcceptsReturn = True
        Me.L54C2.BackColor = System.Drawing.SystemColors.Window
        Me.L54C2.CausesValidation = True
        Me.L54C2.Enabled = True
        Me.L54C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L54C2.HideSelection = True
        Me.L54C2.ReadOnly = False
        Me.L54C2.MaxLength = 0
        Me.L54C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L54C2.MultiLine = False
        Me.L54C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L54C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L54C2.TabStop = True
        Me.L54C2.Visible = True
        Me.L54C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L54C2.Name = "L54C2"
        '
        'L53C2
        '
        Me.L53C2.AutoSize = False
        Me.L53C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L53C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L53C2.Size = New System.Drawing.Size(68, 18)
        Me.L53C2.Location = New System.Drawing.Point(347, 218)
        Me.L53C2.TabIndex = 16
        Me.L53C2.AcceptsReturn = True
        Me.L53C2.BackColor = System.Drawing.SystemColors.Window
        Me.L53C2.CausesValidation = True
        Me.L53C2.Enabled = True
        Me.L53C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L53C2.HideSelection = True
        Me.L53C2.ReadOnly = False
        Me.L53C2.MaxLength = 0
        Me.L53C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L53C2.MultiLine = False
        Me.L53C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L53C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L53C2.TabStop = True
        Me.L53C2.Visible = True
        Me.L53C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L53C2.Name = "L53C2"
        '
        'L52C2
        '
        Me.L52C2.AutoSize = False
        Me.L52C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L52C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L52C2.Size = New System.Drawing.Size(68, 18)
        Me.L52C2.Location = New System.Drawing.Point(347, 200)
        Me.L52C2.TabIndex = 20
        Me.L52C2.AcceptsReturn = True
        Me.L52C2.BackColor = System.Drawing.SystemColors.Window
        Me.L52C2.CausesValidation = True
        Me.L52C2.Enabled = True
        Me.L52C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L52C2.HideSelection = True
        Me.L52C2.ReadOnly = False
        Me.L52C2.MaxLength = 0
        Me.L52C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L52C2.MultiLine = False
        Me.L52C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L52C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L52C2.TabStop = True
        Me.L52C2.Visible = True
        Me.L52C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L52C2.Name = "L52C2"
        '
        'L51C2
        '
        Me.L51C2.AutoSize = False
        Me.L51C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L51C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L51C2.Size = New System.Drawing.Size(68, 18)
        Me.L51C2.Location = New System.Drawing.Point(347, 182)
        Me.L51C2.TabIndex = 24
        Me.L51C2.AcceptsReturn = True
        Me.L51C2.BackColor = System.Drawing.SystemColors.Window
        Me.L51C2.CausesValidation = True
        Me.L51C2.Enabled = True
        Me.L51C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L51C2.HideSelection = True
        Me.L51C2.ReadOnly = False
        Me.L51C2.MaxLength = 0
        Me.L51C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L51C2.MultiLine = False
        Me.L51C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L51C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L51C2.TabStop = True
        Me.L51C2.Visible = True
        Me.L51C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L51C2.Name = "L51C2"
        '
        'L50C2
        '
        Me.L50C2.AutoSize = False
        Me.L50C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L50C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L50C2.Size = New System.Drawing.Size(68, 18)
        Me.L50C2.Location = New System.Drawing.Point(347, 164)
        Me.L50C2.TabIndex = 28
        Me.L50C2.AcceptsReturn = True
        Me.L50C2.BackColor = System.Drawing.SystemColors.Window
        Me.L50C2.CausesValidation = True
        Me.L50C2.Enabled = True
        Me.L50C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L50C2.HideSelection = True
        Me.L50C2.ReadOnly = False
        Me.L50C2.MaxLength = 0
        Me.L50C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L50C2.MultiLine = False
        Me.L50C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L50C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L50C2.TabStop = True
        Me.L50C2.Visible = True
        Me.L50C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L50C2.Name = "L50C2"
        '
        'L49C2
        '
        Me.L49C2.AutoSize = False
        Me.L49C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L49C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L49C2.Size = New System.Drawing.Size(68, 18)
        Me.L49C2.Location = New System.Drawing.Point(347, 146)
        Me.L49C2.TabIndex = 32
        Me.L49C2.AcceptsReturn = True
        Me.L49C2.BackColor = System.Drawing.SystemColors.Window
        Me.L49C2.CausesValidation = True
        Me.L49C2.Enabled = True
        Me.L49C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L49C2.HideSelection = True
        Me.L49C2.ReadOnly = False
        Me.L49C2.MaxLength = 0
        Me.L49C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L49C2.MultiLine = False
        Me.L49C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L49C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L49C2.TabStop = True
        Me.L49C2.Visible = True
        Me.L49C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L49C2.Name = "L49C2"
        '
        'L48C2
        '
        Me.L48C2.AutoSize = False
        Me.L48C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L48C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L48C2.Size = New System.Drawing.Size(68, 18)
        Me.L48C2.Location = New System.Drawing.Point(347, 128)
        Me.L48C2.TabIndex = 36
        Me.L48C2.AcceptsReturn = True
        Me.L48C2.BackColor = System.Drawing.SystemColors.Window
        Me.L48C2.CausesValidation = True
        Me.L48C2.Enabled = True
        Me.L48C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L48C2.HideSelection = True
        Me.L48C2.ReadOnly = False
        Me.L48C2.MaxLength = 0
        Me.L48C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L48C2.MultiLine = False
        Me.L48C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L48C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L48C2.TabStop = True
        Me.L48C2.Visible = True
        Me.L48C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L48C2.Name = "L48C2"
        '
        'L47C2
        '
        Me.L47C2.AutoSize = False
        Me.L47C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L47C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L47C2.Size = New System.Drawing.Size(68, 18)
        Me.L47C2.Location = New System.Drawing.Point(347, 110)
        Me.L47C2.TabIndex = 40
        Me.L47C2.AcceptsReturn = True
        Me.L47C2.BackColor = System.Drawing.SystemColors.Window
        Me.L47C2.CausesValidation = True
        Me.L47C2.Enabled = True
        Me.L47C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L47C2.HideSelection = True
        Me.L47C2.ReadOnly = False
        Me.L47C2.MaxLength = 0
        Me.L47C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L47C2.MultiLine = False
        Me.L47C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L47C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L47C2.TabStop = True
        Me.L47C2.Visible = True
        Me.L47C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L47C2.Name = "L47C2"
        '
        'L46C2
        '
        Me.L46C2.AutoSize = False
        Me.L46C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L46C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L46C2.Size = New System.Drawing.Size(68, 18)
        Me.L46C2.Location = New System.Drawing.Point(347, 92)
        Me.L46C2.TabIndex = 44
        Me.L46C2.AcceptsReturn = True
        Me.L46C2.BackColor = System.Drawing.SystemColors.Window
        Me.L46C2.CausesValidation = True
        Me.L46C2.Enabled = True
        Me.L46C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L46C2.HideSelection = True
        Me.L46C2.ReadOnly = False
        Me.L46C2.MaxLength = 0
        Me.L46C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L46C2.MultiLine = False
        Me.L46C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L46C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L46C2.TabStop = True
        Me.L46C2.Visible = True
        Me.L46C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L46C2.Name = "L46C2"
        '
        'L45C2
        '
        Me.L45C2.AutoSize = False
        Me.L45C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L45C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L45C2.Size = New System.Drawing.Size(68, 18)
        Me.L45C2.Location = New System.Drawing.Point(347, 74)
        Me.L45C2.TabIndex = 48
        Me.L45C2.AcceptsReturn = True
        Me.L45C2.BackColor = System.Drawing.SystemColors.Window
        Me.L45C2.CausesValidation = True
        Me.L45C2.Enabled = True
        Me.L45C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L45C2.HideSelection = True
        Me.L45C2.ReadOnly = False
        Me.L45C2.MaxLength = 0
        Me.L45C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L45C2.MultiLine = False
        Me.L45C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L45C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L45C2.TabStop = True
        Me.L45C2.Visible = True
        Me.L45C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L45C2.Name = "L45C2"
        '
        'L44C2
        '
        Me.L44C2.AutoSize = False
        Me.L44C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L44C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L44C2.Size = New System.Drawing.Size(68, 18)
        Me.L44C2.Location = New System.Drawing.Point(347, 56)
        Me.L44C2.TabIndex = 52
        Me.L44C2.AcceptsReturn = True
        Me.L44C2.BackColor = System.Drawing.SystemColors.Window
        Me.L44C2.CausesValidation = True
        Me.L44C2.Enabled = True
        Me.L44C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L44C2.HideSelection = True
        Me.L44C2.ReadOnly = False
        Me.L44C2.MaxLength = 0
        Me.L44C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L44C2.MultiLine = False
        Me.L44C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L44C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L44C2.TabStop = True
        Me.L44C2.Visible = True
        Me.L44C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L44C2.Name = "L44C2"
        '
        'L43C2
        '
        Me.L43C2.AutoSize = False
        Me.L43C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.L43C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L43C2.Size = New System.Drawing.Size(68, 18)
        Me.L43C2.Location = New System.Drawing.Point(347, 38)
        Me.L43C2.TabIndex = 56
        Me.L43C2.AcceptsReturn = True
        Me.L43C2.BackColor = System.Drawing.SystemColors.Window
        Me.L43C2.CausesValidation = True
        Me.L43C2.Enabled = True
        Me.L43C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L43C2.HideSelection = True
        Me.L43C2.ReadOnly = False
        Me.L43C2.MaxLength = 0
        Me.L43C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L43C2.MultiLine = False
        Me.L43C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L43C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L43C2.TabStop = True
        Me.L43C2.Visible = True
        Me.L43C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L43C2.Name = "L43C2"
        '
        'L42C2
        '
        Me.L42C2.AutoSize = False
        Me.L42C2.Font = New System.Drawing.Font("Garamond", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42C2.Size = New System.Drawing.Size(68, 18)
        Me.L42C2.Location = New System.Drawing.Point(347, 20)
        Me.L42C2.TabIndex = 60
        Me.L42C2.AcceptsReturn = True
        Me.L42C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.L42C2.BackColor = System.Drawing.SystemColors.Window
        Me.L42C2.CausesValidation = True
        Me.L42C2.Enabled = True
        Me.L42C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L42C2.HideSelection = True
        Me.L42C2.ReadOnly = False
        Me.L42C2.MaxLength = 0
        Me.L42C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.L42C2.MultiLine = False
        Me.L42C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L42C2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.L42C2.TabStop = True
        Me.L42C2.Visible = True
        Me.L42C2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L42C2.Name = "L42C2"
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.Size = New System.Drawing.Size(187, 86)
        Me._Surface_0.Location = New System.Drawing.Point(698, 101)
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me._Surface_0.BorderWidth = 1
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me._Surface_0.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me._Surface_0.Visible = True
        Me._Surface_0.Name = "_Surface_0"
        '
        'lblTitre
        '
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.Text = "PAGE 3 suite"
        Me.lblTitre.Size = New System.Drawing.Size(637, 19)
        Me.lblTitre.Location = New System.Drawing.Point(2, 1)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Enabled = True
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.UseMnemonic = True
        Me.lblTitre.Visible = True
        Me.lblTitre.AutoSize = False
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Name = "lblTitre"
        '
        'Surface
        '
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Controls.Add(PagePrecedente)
        Me.Controls.Add(L42C1)
        Me.Controls.Add(L43C1)
        Me.Controls.Add(L44C1)
        Me.Controls.Add(L45C1)
        Me.Controls.Add(L46C1)
        Me.Controls.Add(L47C1)
        Me.Controls.Add(L48C1)
        Me.Controls.Add(L49C1)
        Me.Controls.Add(L50C1)
        Me.Controls.Add(L51C1)
        Me.Controls.Add(L52C1)
        Me.Controls.Add(L53C1)
        Me.Controls.Add(L54C1)
        Me.Controls.Add(L55C1)
        Me.Controls.Add(L56C1)
        Me.Controls.Add(L56C5)
        Me.Controls.Add(L55C5)
        Me.Controls.Add(L54C5)
        Me.Controls.Add(L53C5)
        Me.Controls.Add(L52C5)
        Me.Controls.Add(L51C5)
        Me.Controls.Add(L50C5)
        Me.Controls.Add(L49C5)
        Me.Controls.Add(L48C5)
        Me.Controls.Add(L47C5)
        Me.Controls.Add(L46C5)
        Me.Controls.Add(L45C5)
        Me.Controls.Add(L44C5)
        Me.Controls.Add(L43C5)
        Me.Controls.Add(L42C5)
        Me.Controls.Add(L56C4)
        Me.Controls.Add(L55C4)
        Me.Controls.Add(L54C4)
        Me.Controls.Add(L53C4)
        Me.Controls.Add(L52C4)
        Me.Controls.Add(L51C4)
        Me.Controls.Add(L50C4)
        Me.Controls.Add(L49C4)
        Me.Controls.Add(L48C4)
        Me.Controls.Add(L47C4)
        Me.Controls.Add(L46C4)
        Me.Controls.Add(L45C4)
        Me.Controls.Add(L44C4)
        Me.Controls.Add(L43C4)
        Me.Controls.Add(L42C4)
        Me.Controls.Add(L56C3)
        Me.Controls.Add(L55C3)
        Me.Controls.Add(L54C3)
        Me.Controls.Add(L53C3)
        Me.Controls.Add(L52C3)
        Me.Controls.Add(L51C3)
        Me.Controls.Add(L50C3)
        Me.Controls.Add(L49C3)
        Me.Controls.Add(L48C3)
        Me.Controls.Add(L47C3)
        Me.Controls.Add(L46C3)
        Me.Controls.Add(L45C3)
        Me.Controls.Add(L44C3)
        Me.Controls.Add(L43C3)
        Me.Controls.Add(L42C3)
        Me.Controls.Add(L56C2)
        Me.Controls.Add(L55C2)
        Me.Controls.Add(L54C2)
        Me.Controls.Add(L53C2)
        Me.Controls.Add(L52C2)
        Me.Controls.Add(L51C2)
        Me.Controls.Add(L50C2)
        Me.Controls.Add(L49C2)
        Me.Controls.Add(L48C2)
        Me.Controls.Add(L47C2)
        Me.Controls.Add(L46C2)
        Me.Controls.Add(L45C2)
        Me.Controls.Add(L44C2)
        Me.Controls.Add(L43C2)
        Me.Controls.Add(L42C2)
        Me.ShapeContainer1.Shapes.Add(_Surface_0)
        Me.Controls.Add(lblTitre)
        Me.Controls.Add(ShapeContainer1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
