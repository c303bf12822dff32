<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Interactive
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents printfromfilemenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Exit_Program As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _File_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents contents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents search As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents about As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _Help_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents txtSurfaceAreaOut As System.Windows.Forms.TextBox
    Public WithEvents txtWarning As System.Windows.Forms.TextBox
    Public WithEvents btnQuit As System.Windows.Forms.Button
    Public WithEvents txtSawSpec As System.Windows.Forms.TextBox
    Public WithEvents txtTotSpec As System.Windows.Forms.TextBox
    Public WithEvents txtMerchSpec As System.Windows.Forms.TextBox
    Public WithEvents txtcvolibOut As System.Windows.Forms.TextBox
    Public WithEvents txtMerchVolibOut As System.Windows.Forms.TextBox
    Public WithEvents txtSawVolibOut As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents txtcvolobOut As System.Windows.Forms.TextBox
    Public WithEvents txtMerchVolobOut As System.Windows.Forms.TextBox
    Public WithEvents txtSawVolobOut As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents txtFormClassOut As System.Windows.Forms.TextBox
    Public WithEvents txtInternationalOut As System.Windows.Forms.TextBox
    Public WithEvents txtScribnerOut As System.Windows.Forms.TextBox
    Public WithEvents txtDoyleOut As System.Windows.Forms.TextBox
    Public WithEvents txtUsedHtOut As System.Windows.Forms.TextBox
    Public WithEvents txtSawHtOut As System.Windows.Forms.TextBox
    Public WithEvents txtMerchHtOut As System.Windows.Forms.TextBox
    Public WithEvents txtCrownRatioClassOut As System.Windows.Forms.TextBox
    Public WithEvents txtCrownRatioOut As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me._File_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.printfromfilemenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exit_Program = New System.Windows.Forms.ToolStripMenuItem()
        Me._Help_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.contents = New System.Windows.Forms.ToolStripMenuItem()
        Me.search = New System.Windows.Forms.ToolStripMenuItem()
        Me.about = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtSurfaceAreaOut = New System.Windows.Forms.TextBox()
        Me.txtWarning = New System.Windows.Forms.TextBox()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.txtSawSpec = New System.Windows.Forms.TextBox()
        Me.txtTotSpec = New System.Windows.Forms.TextBox()
        Me.txtMerchSpec = New System.Windows.Forms.TextBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.txtcvolibOut = New System.Windows.Forms.TextBox()
        Me.txtMerchVolibOut = New System.Windows.Forms.TextBox()
        Me.txtSawVolibOut = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.txtcvolobOut = New System.Windows.Forms.TextBox()
        Me.txtMerchVolobOut = New System.Windows.Forms.TextBox()
        Me.txtSawVolobOut = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtFormClassOut = New System.Windows.Forms.TextBox()
        Me.txtInternationalOut = New System.Windows.Forms.TextBox()
        Me.txtScribnerOut = New System.Windows.Forms.TextBox()
        Me.txtDoyleOut = New System.Windows.Forms.TextBox()
        Me.txtUsedHtOut = New System.Windows.Forms.TextBox()
        Me.txtSawHtOut = New System.Windows.Forms.TextBox()
        Me.txtMerchHtOut = New System.Windows.Forms.TextBox()
        Me.txtCrownRatioClassOut = New System.Windows.Forms.TextBox()
        Me.txtCrownRatioOut = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dbh_label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hblc_label = New System.Windows.Forms.Label()
        Me.txtdbh = New System.Windows.Forms.TextBox()
        Me.txttotht = New System.Windows.Forms.TextBox()
        Me.txthblc = New System.Windows.Forms.TextBox()
        Me.btnCalcInteractive = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnResetParameters = New System.Windows.Forms.Button()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.SpeciesGroup = New System.Windows.Forms.GroupBox()
        Me.N_loblolly = New System.Windows.Forms.RadioButton()
        Me.N_shortleaf = New System.Windows.Forms.RadioButton()
        Me.N_longleaf = New System.Windows.Forms.RadioButton()
        Me.P_longleaf = New System.Windows.Forms.RadioButton()
        Me.P_slash = New System.Windows.Forms.RadioButton()
        Me.P_loblolly = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtdbhrange = New System.Windows.Forms.TextBox()
        Me.txthtrange = New System.Windows.Forms.TextBox()
        Me.txthblcrange = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InteractiveHelp = New System.Windows.Forms.HelpProvider()
        Me.MainMenu1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SpeciesGroup.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._File_1, Me._Help_2})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(774, 24)
        Me.MainMenu1.TabIndex = 67
        '
        '_File_1
        '
        Me._File_1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.printfromfilemenu, Me.Exit_Program})
        Me._File_1.Name = "_File_1"
        Me._File_1.Size = New System.Drawing.Size(35, 20)
        Me._File_1.Text = "File"
        '
        'printfromfilemenu
        '
        Me.printfromfilemenu.Name = "printfromfilemenu"
        Me.printfromfilemenu.Size = New System.Drawing.Size(107, 22)
        Me.printfromfilemenu.Text = "Print"
        '
        'Exit_Program
        '
        Me.Exit_Program.Name = "Exit_Program"
        Me.Exit_Program.Size = New System.Drawing.Size(107, 22)
        Me.Exit_Program.Text = "Exit"
        '
        '_Help_2
        '
        Me._Help_2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contents, Me.search, Me.about})
        Me._Help_2.Name = "_Help_2"
        Me._Help_2.Size = New System.Drawing.Size(40, 20)
        Me._Help_2.Text = "Help"
        '
        'contents
        '
        Me.contents.Name = "contents"
        Me.contents.Size = New System.Drawing.Size(176, 22)
        Me.contents.Text = "Contents"
        '
        'search
        '
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(176, 22)
        Me.search.Text = "Search for Help On"
        '
        'about
        '
        Me.about.Name = "about"
        Me.about.Size = New System.Drawing.Size(176, 22)
        Me.about.Text = "About"
        '
        'txtSurfaceAreaOut
        '
        Me.txtSurfaceAreaOut.AcceptsReturn = True
        Me.txtSurfaceAreaOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSurfaceAreaOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSurfaceAreaOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSurfaceAreaOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurfaceAreaOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSurfaceAreaOut.Location = New System.Drawing.Point(160, 360)
        Me.txtSurfaceAreaOut.MaxLength = 0
        Me.txtSurfaceAreaOut.Name = "txtSurfaceAreaOut"
        Me.txtSurfaceAreaOut.ReadOnly = True
        Me.txtSurfaceAreaOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSurfaceAreaOut.Size = New System.Drawing.Size(137, 19)
        Me.txtSurfaceAreaOut.TabIndex = 66
        Me.txtSurfaceAreaOut.TabStop = False
        Me.txtSurfaceAreaOut.Text = " "
        Me.txtSurfaceAreaOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWarning
        '
        Me.txtWarning.AcceptsReturn = True
        Me.txtWarning.BackColor = System.Drawing.SystemColors.Window
        Me.txtWarning.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWarning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarning.ForeColor = System.Drawing.Color.Red
        Me.txtWarning.Location = New System.Drawing.Point(256, 687)
        Me.txtWarning.MaxLength = 0
        Me.txtWarning.Multiline = True
        Me.txtWarning.Name = "txtWarning"
        Me.txtWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWarning.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWarning.Size = New System.Drawing.Size(497, 57)
        Me.txtWarning.TabIndex = 63
        Me.txtWarning.Text = "Text1"
        '
        'btnQuit
        '
        Me.btnQuit.BackColor = System.Drawing.SystemColors.Control
        Me.btnQuit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnQuit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnQuit.Location = New System.Drawing.Point(648, 616)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnQuit.Size = New System.Drawing.Size(105, 49)
        Me.btnQuit.TabIndex = 60
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = False
        '
        'txtSawSpec
        '
        Me.txtSawSpec.AcceptsReturn = True
        Me.txtSawSpec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSawSpec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSawSpec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSawSpec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSawSpec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSawSpec.Location = New System.Drawing.Point(24, 528)
        Me.txtSawSpec.MaxLength = 0
        Me.txtSawSpec.Name = "txtSawSpec"
        Me.txtSawSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSawSpec.Size = New System.Drawing.Size(321, 13)
        Me.txtSawSpec.TabIndex = 59
        '
        'txtTotSpec
        '
        Me.txtTotSpec.AcceptsReturn = True
        Me.txtTotSpec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotSpec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotSpec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotSpec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotSpec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotSpec.Location = New System.Drawing.Point(24, 424)
        Me.txtTotSpec.MaxLength = 0
        Me.txtTotSpec.Name = "txtTotSpec"
        Me.txtTotSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotSpec.Size = New System.Drawing.Size(305, 13)
        Me.txtTotSpec.TabIndex = 58
        '
        'txtMerchSpec
        '
        Me.txtMerchSpec.AcceptsReturn = True
        Me.txtMerchSpec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMerchSpec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMerchSpec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMerchSpec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMerchSpec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMerchSpec.Location = New System.Drawing.Point(24, 472)
        Me.txtMerchSpec.MaxLength = 0
        Me.txtMerchSpec.Name = "txtMerchSpec"
        Me.txtMerchSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMerchSpec.Size = New System.Drawing.Size(313, 13)
        Me.txtMerchSpec.TabIndex = 57
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Controls.Add(Me.txtcvolibOut)
        Me.Frame3.Controls.Add(Me.txtMerchVolibOut)
        Me.Frame3.Controls.Add(Me.txtSawVolibOut)
        Me.Frame3.Controls.Add(Me.Label20)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(360, 352)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(153, 193)
        Me.Frame3.TabIndex = 48
        Me.Frame3.TabStop = False
        '
        'txtcvolibOut
        '
        Me.txtcvolibOut.AcceptsReturn = True
        Me.txtcvolibOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtcvolibOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcvolibOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcvolibOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcvolibOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtcvolibOut.Location = New System.Drawing.Point(16, 48)
        Me.txtcvolibOut.MaxLength = 0
        Me.txtcvolibOut.Name = "txtcvolibOut"
        Me.txtcvolibOut.ReadOnly = True
        Me.txtcvolibOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcvolibOut.Size = New System.Drawing.Size(113, 19)
        Me.txtcvolibOut.TabIndex = 51
        Me.txtcvolibOut.TabStop = False
        Me.txtcvolibOut.Text = " "
        Me.txtcvolibOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMerchVolibOut
        '
        Me.txtMerchVolibOut.AcceptsReturn = True
        Me.txtMerchVolibOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtMerchVolibOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMerchVolibOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMerchVolibOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMerchVolibOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMerchVolibOut.Location = New System.Drawing.Point(16, 96)
        Me.txtMerchVolibOut.MaxLength = 0
        Me.txtMerchVolibOut.Name = "txtMerchVolibOut"
        Me.txtMerchVolibOut.ReadOnly = True
        Me.txtMerchVolibOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMerchVolibOut.Size = New System.Drawing.Size(113, 19)
        Me.txtMerchVolibOut.TabIndex = 50
        Me.txtMerchVolibOut.TabStop = False
        Me.txtMerchVolibOut.Text = " "
        Me.txtMerchVolibOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSawVolibOut
        '
        Me.txtSawVolibOut.AcceptsReturn = True
        Me.txtSawVolibOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSawVolibOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSawVolibOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSawVolibOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSawVolibOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSawVolibOut.Location = New System.Drawing.Point(16, 145)
        Me.txtSawVolibOut.MaxLength = 0
        Me.txtSawVolibOut.Name = "txtSawVolibOut"
        Me.txtSawVolibOut.ReadOnly = True
        Me.txtSawVolibOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSawVolibOut.Size = New System.Drawing.Size(113, 19)
        Me.txtSawVolibOut.TabIndex = 49
        Me.txtSawVolibOut.TabStop = False
        Me.txtSawVolibOut.Text = " "
        Me.txtSawVolibOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(24, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(121, 25)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Inside Bark"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Controls.Add(Me.txtcvolobOut)
        Me.Frame2.Controls.Add(Me.txtMerchVolobOut)
        Me.Frame2.Controls.Add(Me.txtSawVolobOut)
        Me.Frame2.Controls.Add(Me.Label22)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(512, 352)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(153, 193)
        Me.Frame2.TabIndex = 47
        Me.Frame2.TabStop = False
        '
        'txtcvolobOut
        '
        Me.txtcvolobOut.AcceptsReturn = True
        Me.txtcvolobOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtcvolobOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcvolobOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcvolobOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcvolobOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtcvolobOut.Location = New System.Drawing.Point(16, 48)
        Me.txtcvolobOut.MaxLength = 0
        Me.txtcvolobOut.Name = "txtcvolobOut"
        Me.txtcvolobOut.ReadOnly = True
        Me.txtcvolobOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcvolobOut.Size = New System.Drawing.Size(113, 19)
        Me.txtcvolobOut.TabIndex = 54
        Me.txtcvolobOut.TabStop = False
        Me.txtcvolobOut.Text = " "
        Me.txtcvolobOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMerchVolobOut
        '
        Me.txtMerchVolobOut.AcceptsReturn = True
        Me.txtMerchVolobOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtMerchVolobOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMerchVolobOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMerchVolobOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMerchVolobOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMerchVolobOut.Location = New System.Drawing.Point(16, 96)
        Me.txtMerchVolobOut.MaxLength = 0
        Me.txtMerchVolobOut.Name = "txtMerchVolobOut"
        Me.txtMerchVolobOut.ReadOnly = True
        Me.txtMerchVolobOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMerchVolobOut.Size = New System.Drawing.Size(113, 19)
        Me.txtMerchVolobOut.TabIndex = 53
        Me.txtMerchVolobOut.TabStop = False
        Me.txtMerchVolobOut.Text = " "
        Me.txtMerchVolobOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSawVolobOut
        '
        Me.txtSawVolobOut.AcceptsReturn = True
        Me.txtSawVolobOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSawVolobOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSawVolobOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSawVolobOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSawVolobOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSawVolobOut.Location = New System.Drawing.Point(16, 145)
        Me.txtSawVolobOut.MaxLength = 0
        Me.txtSawVolobOut.Name = "txtSawVolobOut"
        Me.txtSawVolobOut.ReadOnly = True
        Me.txtSawVolobOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSawVolobOut.Size = New System.Drawing.Size(113, 19)
        Me.txtSawVolobOut.TabIndex = 52
        Me.txtSawVolobOut.TabStop = False
        Me.txtSawVolobOut.Text = " "
        Me.txtSawVolobOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(121, 25)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "Outside Bark"
        '
        'txtFormClassOut
        '
        Me.txtFormClassOut.AcceptsReturn = True
        Me.txtFormClassOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtFormClassOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFormClassOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFormClassOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFormClassOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFormClassOut.Location = New System.Drawing.Point(602, 266)
        Me.txtFormClassOut.MaxLength = 0
        Me.txtFormClassOut.Name = "txtFormClassOut"
        Me.txtFormClassOut.ReadOnly = True
        Me.txtFormClassOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFormClassOut.Size = New System.Drawing.Size(57, 19)
        Me.txtFormClassOut.TabIndex = 37
        Me.txtFormClassOut.TabStop = False
        Me.txtFormClassOut.Text = " "
        Me.txtFormClassOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInternationalOut
        '
        Me.txtInternationalOut.AcceptsReturn = True
        Me.txtInternationalOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtInternationalOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInternationalOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInternationalOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInternationalOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInternationalOut.Location = New System.Drawing.Point(360, 656)
        Me.txtInternationalOut.MaxLength = 0
        Me.txtInternationalOut.Name = "txtInternationalOut"
        Me.txtInternationalOut.ReadOnly = True
        Me.txtInternationalOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInternationalOut.Size = New System.Drawing.Size(129, 19)
        Me.txtInternationalOut.TabIndex = 35
        Me.txtInternationalOut.TabStop = False
        Me.txtInternationalOut.Text = " "
        Me.txtInternationalOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtScribnerOut
        '
        Me.txtScribnerOut.AcceptsReturn = True
        Me.txtScribnerOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtScribnerOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtScribnerOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtScribnerOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScribnerOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScribnerOut.Location = New System.Drawing.Point(264, 616)
        Me.txtScribnerOut.MaxLength = 0
        Me.txtScribnerOut.Name = "txtScribnerOut"
        Me.txtScribnerOut.ReadOnly = True
        Me.txtScribnerOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtScribnerOut.Size = New System.Drawing.Size(129, 19)
        Me.txtScribnerOut.TabIndex = 34
        Me.txtScribnerOut.TabStop = False
        Me.txtScribnerOut.Text = " "
        Me.txtScribnerOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDoyleOut
        '
        Me.txtDoyleOut.AcceptsReturn = True
        Me.txtDoyleOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDoyleOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDoyleOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDoyleOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDoyleOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDoyleOut.Location = New System.Drawing.Point(256, 568)
        Me.txtDoyleOut.MaxLength = 0
        Me.txtDoyleOut.Name = "txtDoyleOut"
        Me.txtDoyleOut.ReadOnly = True
        Me.txtDoyleOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDoyleOut.Size = New System.Drawing.Size(129, 19)
        Me.txtDoyleOut.TabIndex = 33
        Me.txtDoyleOut.TabStop = False
        Me.txtDoyleOut.Text = " "
        Me.txtDoyleOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUsedHtOut
        '
        Me.txtUsedHtOut.AcceptsReturn = True
        Me.txtUsedHtOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtUsedHtOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUsedHtOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUsedHtOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsedHtOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUsedHtOut.Location = New System.Drawing.Point(648, 320)
        Me.txtUsedHtOut.MaxLength = 0
        Me.txtUsedHtOut.Name = "txtUsedHtOut"
        Me.txtUsedHtOut.ReadOnly = True
        Me.txtUsedHtOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUsedHtOut.Size = New System.Drawing.Size(89, 19)
        Me.txtUsedHtOut.TabIndex = 32
        Me.txtUsedHtOut.TabStop = False
        Me.txtUsedHtOut.Text = " "
        Me.txtUsedHtOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSawHtOut
        '
        Me.txtSawHtOut.AcceptsReturn = True
        Me.txtSawHtOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSawHtOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSawHtOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSawHtOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSawHtOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSawHtOut.Location = New System.Drawing.Point(424, 320)
        Me.txtSawHtOut.MaxLength = 0
        Me.txtSawHtOut.Name = "txtSawHtOut"
        Me.txtSawHtOut.ReadOnly = True
        Me.txtSawHtOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSawHtOut.Size = New System.Drawing.Size(73, 19)
        Me.txtSawHtOut.TabIndex = 31
        Me.txtSawHtOut.TabStop = False
        Me.txtSawHtOut.Text = " "
        Me.txtSawHtOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMerchHtOut
        '
        Me.txtMerchHtOut.AcceptsReturn = True
        Me.txtMerchHtOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtMerchHtOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMerchHtOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMerchHtOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMerchHtOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMerchHtOut.Location = New System.Drawing.Point(200, 320)
        Me.txtMerchHtOut.MaxLength = 0
        Me.txtMerchHtOut.Name = "txtMerchHtOut"
        Me.txtMerchHtOut.ReadOnly = True
        Me.txtMerchHtOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMerchHtOut.Size = New System.Drawing.Size(81, 19)
        Me.txtMerchHtOut.TabIndex = 30
        Me.txtMerchHtOut.TabStop = False
        Me.txtMerchHtOut.Text = " "
        Me.txtMerchHtOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCrownRatioClassOut
        '
        Me.txtCrownRatioClassOut.AcceptsReturn = True
        Me.txtCrownRatioClassOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCrownRatioClassOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCrownRatioClassOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCrownRatioClassOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrownRatioClassOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCrownRatioClassOut.Location = New System.Drawing.Point(407, 266)
        Me.txtCrownRatioClassOut.MaxLength = 0
        Me.txtCrownRatioClassOut.Name = "txtCrownRatioClassOut"
        Me.txtCrownRatioClassOut.ReadOnly = True
        Me.txtCrownRatioClassOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCrownRatioClassOut.Size = New System.Drawing.Size(33, 19)
        Me.txtCrownRatioClassOut.TabIndex = 29
        Me.txtCrownRatioClassOut.TabStop = False
        Me.txtCrownRatioClassOut.Text = " "
        Me.txtCrownRatioClassOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCrownRatioOut
        '
        Me.txtCrownRatioOut.AcceptsReturn = True
        Me.txtCrownRatioOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCrownRatioOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCrownRatioOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCrownRatioOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrownRatioOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCrownRatioOut.Location = New System.Drawing.Point(144, 266)
        Me.txtCrownRatioOut.MaxLength = 0
        Me.txtCrownRatioOut.Name = "txtCrownRatioOut"
        Me.txtCrownRatioOut.ReadOnly = True
        Me.txtCrownRatioOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCrownRatioOut.Size = New System.Drawing.Size(49, 19)
        Me.txtCrownRatioOut.TabIndex = 28
        Me.txtCrownRatioOut.TabStop = False
        Me.txtCrownRatioOut.Text = " "
        Me.txtCrownRatioOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(16, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(145, 28)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Surface Area OB:  "
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(479, 266)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(105, 28)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Form Class:  "
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(16, 656)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(353, 28)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "International ¼-inch Board-Foot Volume:  "
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(16, 616)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(289, 28)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Scribner Board-Foot Volume:  "
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(16, 576)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(273, 28)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Doyle Board-Foot Volume:  "
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(16, 504)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(265, 28)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Sawtimber Cubic-Foot Volume:"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(16, 448)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(289, 28)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Merchantable Cubic-Foot Volume:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 400)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(217, 28)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Total Cubic-Foot Volume:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(512, 320)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(129, 28)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Utilized Height:  "
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(296, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(129, 28)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Sawlog Height:  "
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(209, 28)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Merchantable Height:  "
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(232, 266)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(176, 26)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Crown Ratio Class:  "
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(121, 19)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Crown Ratio:  "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(15, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(111, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "pine species:"
        '
        'dbh_label
        '
        Me.dbh_label.AutoSize = True
        Me.dbh_label.BackColor = System.Drawing.Color.Transparent
        Me.dbh_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.dbh_label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbh_label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dbh_label.Location = New System.Drawing.Point(15, 95)
        Me.dbh_label.Name = "dbh_label"
        Me.dbh_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dbh_label.Size = New System.Drawing.Size(110, 19)
        Me.dbh_label.TabIndex = 14
        Me.dbh_label.Text = "dbh (inches):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(15, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(146, 19)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "total height (feet): "
        '
        'hblc_label
        '
        Me.hblc_label.AutoSize = True
        Me.hblc_label.BackColor = System.Drawing.Color.Transparent
        Me.hblc_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.hblc_label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hblc_label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.hblc_label.Location = New System.Drawing.Point(14, 183)
        Me.hblc_label.Name = "hblc_label"
        Me.hblc_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hblc_label.Size = New System.Drawing.Size(206, 19)
        Me.hblc_label.TabIndex = 16
        Me.hblc_label.Text = "height to live crown (feet):"
        '
        'txtdbh
        '
        Me.txtdbh.AcceptsReturn = True
        Me.txtdbh.BackColor = System.Drawing.SystemColors.Window
        Me.txtdbh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtdbh.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdbh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtdbh.Location = New System.Drawing.Point(318, 95)
        Me.txtdbh.MaxLength = 0
        Me.txtdbh.Name = "txtdbh"
        Me.txtdbh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdbh.Size = New System.Drawing.Size(89, 26)
        Me.txtdbh.TabIndex = 8
        '
        'txttotht
        '
        Me.txttotht.AcceptsReturn = True
        Me.txttotht.BackColor = System.Drawing.SystemColors.Window
        Me.txttotht.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txttotht.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotht.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txttotht.Location = New System.Drawing.Point(318, 135)
        Me.txttotht.MaxLength = 0
        Me.txttotht.Name = "txttotht"
        Me.txttotht.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttotht.Size = New System.Drawing.Size(89, 26)
        Me.txttotht.TabIndex = 9
        '
        'txthblc
        '
        Me.txthblc.AcceptsReturn = True
        Me.txthblc.BackColor = System.Drawing.SystemColors.Window
        Me.txthblc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txthblc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthblc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txthblc.Location = New System.Drawing.Point(318, 175)
        Me.txthblc.MaxLength = 0
        Me.txthblc.Name = "txthblc"
        Me.txthblc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txthblc.Size = New System.Drawing.Size(89, 26)
        Me.txthblc.TabIndex = 10
        Me.txthblc.Text = " "
        '
        'btnCalcInteractive
        '
        Me.btnCalcInteractive.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalcInteractive.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalcInteractive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcInteractive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalcInteractive.Location = New System.Drawing.Point(414, 167)
        Me.btnCalcInteractive.Name = "btnCalcInteractive"
        Me.btnCalcInteractive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalcInteractive.Size = New System.Drawing.Size(105, 49)
        Me.btnCalcInteractive.TabIndex = 11
        Me.btnCalcInteractive.Text = "Calculate"
        Me.btnCalcInteractive.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrint.Location = New System.Drawing.Point(638, 167)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPrint.Size = New System.Drawing.Size(105, 49)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnResetParameters
        '
        Me.btnResetParameters.BackColor = System.Drawing.SystemColors.Control
        Me.btnResetParameters.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnResetParameters.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetParameters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnResetParameters.Location = New System.Drawing.Point(526, 167)
        Me.btnResetParameters.Name = "btnResetParameters"
        Me.btnResetParameters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnResetParameters.Size = New System.Drawing.Size(105, 49)
        Me.btnResetParameters.TabIndex = 12
        Me.btnResetParameters.Text = "Change Parameters"
        Me.btnResetParameters.UseVisualStyleBackColor = False
        '
        'txtStatus
        '
        Me.txtStatus.AcceptsReturn = True
        Me.txtStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.ForeColor = System.Drawing.Color.Red
        Me.txtStatus.Location = New System.Drawing.Point(430, 111)
        Me.txtStatus.MaxLength = 0
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatus.Size = New System.Drawing.Size(345, 15)
        Me.txtStatus.TabIndex = 38
        Me.txtStatus.TabStop = False
        Me.txtStatus.Text = "Specifications changed! Results shown may not be valid.."
        Me.txtStatus.Visible = False
        '
        'SpeciesGroup
        '
        Me.SpeciesGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SpeciesGroup.Controls.Add(Me.N_loblolly)
        Me.SpeciesGroup.Controls.Add(Me.N_shortleaf)
        Me.SpeciesGroup.Controls.Add(Me.N_longleaf)
        Me.SpeciesGroup.Controls.Add(Me.P_longleaf)
        Me.SpeciesGroup.Controls.Add(Me.P_slash)
        Me.SpeciesGroup.Controls.Add(Me.P_loblolly)
        Me.SpeciesGroup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeciesGroup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SpeciesGroup.Location = New System.Drawing.Point(226, 8)
        Me.SpeciesGroup.Name = "SpeciesGroup"
        Me.SpeciesGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.SpeciesGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeciesGroup.Size = New System.Drawing.Size(362, 73)
        Me.SpeciesGroup.TabIndex = 1
        Me.SpeciesGroup.TabStop = False
        '
        'N_loblolly
        '
        Me.N_loblolly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.N_loblolly.Cursor = System.Windows.Forms.Cursors.Default
        Me.N_loblolly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_loblolly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.N_loblolly.Location = New System.Drawing.Point(11, 14)
        Me.N_loblolly.Name = "N_loblolly"
        Me.N_loblolly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_loblolly.Size = New System.Drawing.Size(75, 25)
        Me.N_loblolly.TabIndex = 2
        Me.N_loblolly.TabStop = True
        Me.N_loblolly.Text = "loblolly"
        Me.N_loblolly.UseVisualStyleBackColor = False
        '
        'N_shortleaf
        '
        Me.N_shortleaf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.N_shortleaf.Cursor = System.Windows.Forms.Cursors.Default
        Me.N_shortleaf.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_shortleaf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.N_shortleaf.Location = New System.Drawing.Point(193, 14)
        Me.N_shortleaf.Name = "N_shortleaf"
        Me.N_shortleaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_shortleaf.Size = New System.Drawing.Size(115, 25)
        Me.N_shortleaf.TabIndex = 4
        Me.N_shortleaf.TabStop = True
        Me.N_shortleaf.Text = "shortleaf"
        Me.N_shortleaf.UseVisualStyleBackColor = False
        '
        'N_longleaf
        '
        Me.N_longleaf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.N_longleaf.Cursor = System.Windows.Forms.Cursors.Default
        Me.N_longleaf.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_longleaf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.N_longleaf.Location = New System.Drawing.Point(99, 14)
        Me.N_longleaf.Name = "N_longleaf"
        Me.N_longleaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_longleaf.Size = New System.Drawing.Size(99, 25)
        Me.N_longleaf.TabIndex = 3
        Me.N_longleaf.TabStop = True
        Me.N_longleaf.Text = "longleaf"
        Me.N_longleaf.UseVisualStyleBackColor = False
        '
        'P_longleaf
        '
        Me.P_longleaf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P_longleaf.Cursor = System.Windows.Forms.Cursors.Default
        Me.P_longleaf.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_longleaf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.P_longleaf.Location = New System.Drawing.Point(98, 40)
        Me.P_longleaf.Name = "P_longleaf"
        Me.P_longleaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P_longleaf.Size = New System.Drawing.Size(89, 25)
        Me.P_longleaf.TabIndex = 6
        Me.P_longleaf.TabStop = True
        Me.P_longleaf.Text = "longleaf"
        Me.P_longleaf.UseVisualStyleBackColor = False
        '
        'P_slash
        '
        Me.P_slash.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P_slash.Cursor = System.Windows.Forms.Cursors.Default
        Me.P_slash.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_slash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.P_slash.Location = New System.Drawing.Point(272, 40)
        Me.P_slash.Name = "P_slash"
        Me.P_slash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P_slash.Size = New System.Drawing.Size(99, 25)
        Me.P_slash.TabIndex = 7
        Me.P_slash.TabStop = True
        Me.P_slash.Text = "slash"
        Me.P_slash.UseVisualStyleBackColor = False
        '
        'P_loblolly
        '
        Me.P_loblolly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P_loblolly.Cursor = System.Windows.Forms.Cursors.Default
        Me.P_loblolly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_loblolly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.P_loblolly.Location = New System.Drawing.Point(10, 40)
        Me.P_loblolly.Name = "P_loblolly"
        Me.P_loblolly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P_loblolly.Size = New System.Drawing.Size(82, 25)
        Me.P_loblolly.TabIndex = 5
        Me.P_loblolly.TabStop = True
        Me.P_loblolly.Text = "loblolly"
        Me.P_loblolly.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(143, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(73, 25)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "planted:"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(147, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(73, 25)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "natural:"
        '
        'txtdbhrange
        '
        Me.txtdbhrange.AcceptsReturn = True
        Me.txtdbhrange.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdbhrange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdbhrange.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtdbhrange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdbhrange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtdbhrange.Location = New System.Drawing.Point(134, 95)
        Me.txtdbhrange.MaxLength = 0
        Me.txtdbhrange.Name = "txtdbhrange"
        Me.txtdbhrange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdbhrange.Size = New System.Drawing.Size(137, 13)
        Me.txtdbhrange.TabIndex = 61
        Me.txtdbhrange.TabStop = False
        Me.txtdbhrange.Text = " "
        '
        'txthtrange
        '
        Me.txthtrange.AcceptsReturn = True
        Me.txthtrange.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txthtrange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txthtrange.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txthtrange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthtrange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txthtrange.Location = New System.Drawing.Point(174, 135)
        Me.txthtrange.MaxLength = 0
        Me.txthtrange.Name = "txthtrange"
        Me.txthtrange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txthtrange.Size = New System.Drawing.Size(137, 13)
        Me.txthtrange.TabIndex = 62
        Me.txthtrange.TabStop = False
        Me.txthtrange.Text = " "
        '
        'txthblcrange
        '
        Me.txthblcrange.AcceptsReturn = True
        Me.txthblcrange.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txthblcrange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txthblcrange.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txthblcrange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthblcrange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txthblcrange.Location = New System.Drawing.Point(220, 183)
        Me.txthblcrange.MaxLength = 0
        Me.txthblcrange.Name = "txthblcrange"
        Me.txthblcrange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txthblcrange.Size = New System.Drawing.Size(92, 13)
        Me.txthblcrange.TabIndex = 64
        Me.txthblcrange.TabStop = False
        Me.txthblcrange.Text = " "
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txthblcrange)
        Me.Panel1.Controls.Add(Me.txthtrange)
        Me.Panel1.Controls.Add(Me.txtdbhrange)
        Me.Panel1.Controls.Add(Me.SpeciesGroup)
        Me.Panel1.Controls.Add(Me.txtStatus)
        Me.Panel1.Controls.Add(Me.btnResetParameters)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.btnCalcInteractive)
        Me.Panel1.Controls.Add(Me.txthblc)
        Me.Panel1.Controls.Add(Me.txttotht)
        Me.Panel1.Controls.Add(Me.txtdbh)
        Me.Panel1.Controls.Add(Me.hblc_label)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dbh_label)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(790, 222)
        Me.Panel1.TabIndex = 68
        '
        'Interactive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(774, 750)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtSurfaceAreaOut)
        Me.Controls.Add(Me.txtWarning)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.txtSawSpec)
        Me.Controls.Add(Me.txtTotSpec)
        Me.Controls.Add(Me.txtMerchSpec)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.txtFormClassOut)
        Me.Controls.Add(Me.txtInternationalOut)
        Me.Controls.Add(Me.txtScribnerOut)
        Me.Controls.Add(Me.txtDoyleOut)
        Me.Controls.Add(Me.txtUsedHtOut)
        Me.Controls.Add(Me.txtSawHtOut)
        Me.Controls.Add(Me.txtMerchHtOut)
        Me.Controls.Add(Me.txtCrownRatioClassOut)
        Me.Controls.Add(Me.txtCrownRatioOut)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(11, 49)
        Me.Name = "Interactive"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InteractiveHelp.SetShowHelp(Me, True)
        Me.Text = "Interactive data entry"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.SpeciesGroup.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents dbh_label As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents hblc_label As System.Windows.Forms.Label
    Public WithEvents txtdbh As System.Windows.Forms.TextBox
    Public WithEvents txttotht As System.Windows.Forms.TextBox
    Public WithEvents txthblc As System.Windows.Forms.TextBox
    Public WithEvents btnCalcInteractive As System.Windows.Forms.Button
    Public WithEvents btnPrint As System.Windows.Forms.Button
    Public WithEvents btnResetParameters As System.Windows.Forms.Button
    Public WithEvents txtStatus As System.Windows.Forms.TextBox
    Public WithEvents SpeciesGroup As System.Windows.Forms.GroupBox
    Public WithEvents N_loblolly As System.Windows.Forms.RadioButton
    Public WithEvents N_shortleaf As System.Windows.Forms.RadioButton
    Public WithEvents N_longleaf As System.Windows.Forms.RadioButton
    Public WithEvents P_longleaf As System.Windows.Forms.RadioButton
    Public WithEvents P_slash As System.Windows.Forms.RadioButton
    Public WithEvents P_loblolly As System.Windows.Forms.RadioButton
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents txtdbhrange As System.Windows.Forms.TextBox
    Public WithEvents txthtrange As System.Windows.Forms.TextBox
    Public WithEvents txthblcrange As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents InteractiveHelp As System.Windows.Forms.HelpProvider
End Class
