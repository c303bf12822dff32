<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FileFormat
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents exit_Renamed As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents _File_1 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Contents As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents _Help_2 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents txtLastLine As System.Windows.Forms.TextBox
	Public WithEvents btnTransferStartLine As System.Windows.Forms.Button
	Public WithEvents txtFirstLine As System.Windows.Forms.TextBox
	Public WithEvents txtFileLine As System.Windows.Forms.TextBox
	Public WithEvents txtCurrentEnd As System.Windows.Forms.TextBox
	Public WithEvents txtCurrentStart As System.Windows.Forms.TextBox
	Public WithEvents txtInputFileEdit As System.Windows.Forms.TextBox
	Public WithEvents btnQuit As System.Windows.Forms.Button
	Public WithEvents btnFileSelect As System.Windows.Forms.Button
	Public WithEvents btnCalculate As System.Windows.Forms.Button
	Public WithEvents txtOutfile As System.Windows.Forms.TextBox
	Public WithEvents txtInfile As System.Windows.Forms.TextBox
	Public WithEvents lblInstruction2 As System.Windows.Forms.Label
	Public WithEvents lblLastLine As System.Windows.Forms.Label
	Public WithEvents lblFirstLine As System.Windows.Forms.Label
	Public WithEvents lblFileLine As System.Windows.Forms.Label
	Public WithEvents lblCurrentEnd As System.Windows.Forms.Label
	Public WithEvents lblCurrentStart As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me._File_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.exit_Renamed = New System.Windows.Forms.ToolStripMenuItem
        Me._Help_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Contents = New System.Windows.Forms.ToolStripMenuItem
        Me.about = New System.Windows.Forms.ToolStripMenuItem
        Me.txtLastLine = New System.Windows.Forms.TextBox
        Me.btnTransferStartLine = New System.Windows.Forms.Button
        Me.txtFirstLine = New System.Windows.Forms.TextBox
        Me.txtFileLine = New System.Windows.Forms.TextBox
        Me.txtCurrentEnd = New System.Windows.Forms.TextBox
        Me.txtCurrentStart = New System.Windows.Forms.TextBox
        Me.txtInputFileEdit = New System.Windows.Forms.TextBox
        Me.btnQuit = New System.Windows.Forms.Button
        Me.btnFileSelect = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.txtOutfile = New System.Windows.Forms.TextBox
        Me.txtInfile = New System.Windows.Forms.TextBox
        Me.lblInstruction2 = New System.Windows.Forms.Label
        Me.lblLastLine = New System.Windows.Forms.Label
        Me.lblFirstLine = New System.Windows.Forms.Label
        Me.lblFileLine = New System.Windows.Forms.Label
        Me.lblCurrentEnd = New System.Windows.Forms.Label
        Me.lblCurrentStart = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FormatHelp = New System.Windows.Forms.HelpProvider
        Me.PanelFixedFormat1 = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.PanelFixedFormat2 = New System.Windows.Forms.Panel
        Me.btnTransferPlanted = New System.Windows.Forms.Button
        Me.txtPlanted_end = New System.Windows.Forms.TextBox
        Me.txtPlanted_start = New System.Windows.Forms.TextBox
        Me.lblPlanted = New System.Windows.Forms.Label
        Me.btnTransferSpecies = New System.Windows.Forms.Button
        Me.btnTransferHblc = New System.Windows.Forms.Button
        Me.btnTransferTotht = New System.Windows.Forms.Button
        Me.btnTransferDbh = New System.Windows.Forms.Button
        Me.btnTransferTreeID = New System.Windows.Forms.Button
        Me.txtSPC_end = New System.Windows.Forms.TextBox
        Me.txtSPC_start = New System.Windows.Forms.TextBox
        Me.txtHBLC_end = New System.Windows.Forms.TextBox
        Me.txtTotht_end = New System.Windows.Forms.TextBox
        Me.txtDBH_end = New System.Windows.Forms.TextBox
        Me.txtTreeID_end = New System.Windows.Forms.TextBox
        Me.txtHBLC_start = New System.Windows.Forms.TextBox
        Me.txtTotht_start = New System.Windows.Forms.TextBox
        Me.txtDBH_start = New System.Windows.Forms.TextBox
        Me.txtTreeID_start = New System.Windows.Forms.TextBox
        Me.lblSpecies = New System.Windows.Forms.Label
        Me.lblColHeadEnd = New System.Windows.Forms.Label
        Me.lblColHeadStart = New System.Windows.Forms.Label
        Me.lblHblc = New System.Windows.Forms.Label
        Me.lblTotht = New System.Windows.Forms.Label
        Me.lblDbh = New System.Windows.Forms.Label
        Me.lblTreeID = New System.Windows.Forms.Label
        Me.lstFormat = New System.Windows.Forms.ComboBox
        Me.Instruction1 = New System.Windows.Forms.Label
        Me.MainMenu1.SuspendLayout()
        Me.PanelFixedFormat1.SuspendLayout()
        Me.PanelFixedFormat2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._File_1, Me._Help_2})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(701, 24)
        Me.MainMenu1.TabIndex = 49
        '
        '_File_1
        '
        Me._File_1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.exit_Renamed})
        Me._File_1.Name = "_File_1"
        Me._File_1.Size = New System.Drawing.Size(37, 20)
        Me._File_1.Text = "File"
        '
        'exit_Renamed
        '
        Me.exit_Renamed.Name = "exit_Renamed"
        Me.exit_Renamed.Size = New System.Drawing.Size(152, 22)
        Me.exit_Renamed.Text = "Exit"
        '
        '_Help_2
        '
        Me._Help_2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Contents, Me.about})
        Me._Help_2.Name = "_Help_2"
        Me._Help_2.Size = New System.Drawing.Size(44, 20)
        Me._Help_2.Text = "Help"
        '
        'Contents
        '
        Me.Contents.Name = "Contents"
        Me.Contents.Size = New System.Drawing.Size(122, 22)
        Me.Contents.Text = "Contents"
        '
        'about
        '
        Me.about.Name = "about"
        Me.about.Size = New System.Drawing.Size(122, 22)
        Me.about.Text = "About"
        '
        'txtLastLine
        '
        Me.txtLastLine.AcceptsReturn = True
        Me.txtLastLine.BackColor = System.Drawing.SystemColors.Window
        Me.txtLastLine.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLastLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLastLine.Location = New System.Drawing.Point(600, 688)
        Me.txtLastLine.MaxLength = 0
        Me.txtLastLine.Name = "txtLastLine"
        Me.txtLastLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLastLine.Size = New System.Drawing.Size(73, 20)
        Me.txtLastLine.TabIndex = 41
        Me.txtLastLine.Text = "Text1"
        '
        'btnTransferStartLine
        '
        Me.btnTransferStartLine.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferStartLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferStartLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferStartLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferStartLine.Location = New System.Drawing.Point(256, 688)
        Me.btnTransferStartLine.Name = "btnTransferStartLine"
        Me.btnTransferStartLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferStartLine.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferStartLine.TabIndex = 39
        Me.btnTransferStartLine.TabStop = False
        Me.btnTransferStartLine.Text = "Transfer"
        Me.btnTransferStartLine.UseVisualStyleBackColor = False
        '
        'txtFirstLine
        '
        Me.txtFirstLine.AcceptsReturn = True
        Me.txtFirstLine.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstLine.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFirstLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFirstLine.Location = New System.Drawing.Point(360, 688)
        Me.txtFirstLine.MaxLength = 0
        Me.txtFirstLine.Name = "txtFirstLine"
        Me.txtFirstLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFirstLine.Size = New System.Drawing.Size(49, 20)
        Me.txtFirstLine.TabIndex = 11
        Me.txtFirstLine.Text = "Text1"
        '
        'txtFileLine
        '
        Me.txtFileLine.AcceptsReturn = True
        Me.txtFileLine.BackColor = System.Drawing.SystemColors.Window
        Me.txtFileLine.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFileLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFileLine.Location = New System.Drawing.Point(564, 33)
        Me.txtFileLine.MaxLength = 0
        Me.txtFileLine.Name = "txtFileLine"
        Me.txtFileLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFileLine.Size = New System.Drawing.Size(49, 20)
        Me.txtFileLine.TabIndex = 30
        Me.txtFileLine.TabStop = False
        Me.txtFileLine.Text = "Text1"
        '
        'txtCurrentEnd
        '
        Me.txtCurrentEnd.AcceptsReturn = True
        Me.txtCurrentEnd.BackColor = System.Drawing.SystemColors.Window
        Me.txtCurrentEnd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCurrentEnd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCurrentEnd.Location = New System.Drawing.Point(342, 33)
        Me.txtCurrentEnd.MaxLength = 0
        Me.txtCurrentEnd.Name = "txtCurrentEnd"
        Me.txtCurrentEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCurrentEnd.Size = New System.Drawing.Size(49, 20)
        Me.txtCurrentEnd.TabIndex = 29
        Me.txtCurrentEnd.TabStop = False
        Me.txtCurrentEnd.Text = "Text1"
        '
        'txtCurrentStart
        '
        Me.txtCurrentStart.AcceptsReturn = True
        Me.txtCurrentStart.BackColor = System.Drawing.SystemColors.Window
        Me.txtCurrentStart.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCurrentStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentStart.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCurrentStart.Location = New System.Drawing.Point(230, 33)
        Me.txtCurrentStart.MaxLength = 0
        Me.txtCurrentStart.Name = "txtCurrentStart"
        Me.txtCurrentStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCurrentStart.Size = New System.Drawing.Size(49, 20)
        Me.txtCurrentStart.TabIndex = 28
        Me.txtCurrentStart.TabStop = False
        Me.txtCurrentStart.Text = "Text1"
        '
        'txtInputFileEdit
        '
        Me.txtInputFileEdit.AcceptsReturn = True
        Me.txtInputFileEdit.BackColor = System.Drawing.SystemColors.Window
        Me.txtInputFileEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInputFileEdit.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputFileEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputFileEdit.Location = New System.Drawing.Point(0, 208)
        Me.txtInputFileEdit.MaxLength = 0
        Me.txtInputFileEdit.Multiline = True
        Me.txtInputFileEdit.Name = "txtInputFileEdit"
        Me.txtInputFileEdit.ReadOnly = True
        Me.txtInputFileEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInputFileEdit.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInputFileEdit.Size = New System.Drawing.Size(665, 129)
        Me.txtInputFileEdit.TabIndex = 26
        Me.txtInputFileEdit.TabStop = False
        Me.txtInputFileEdit.Text = "Text1"
        Me.txtInputFileEdit.WordWrap = False
        '
        'btnQuit
        '
        Me.btnQuit.BackColor = System.Drawing.SystemColors.Control
        Me.btnQuit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnQuit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnQuit.Location = New System.Drawing.Point(528, 568)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnQuit.Size = New System.Drawing.Size(121, 49)
        Me.btnQuit.TabIndex = 14
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = False
        '
        'btnFileSelect
        '
        Me.btnFileSelect.BackColor = System.Drawing.SystemColors.Control
        Me.btnFileSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnFileSelect.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFileSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFileSelect.Location = New System.Drawing.Point(504, 32)
        Me.btnFileSelect.Name = "btnFileSelect"
        Me.btnFileSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnFileSelect.Size = New System.Drawing.Size(121, 49)
        Me.btnFileSelect.TabIndex = 13
        Me.btnFileSelect.Text = "Return to file selection"
        Me.btnFileSelect.UseVisualStyleBackColor = False
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalculate.Location = New System.Drawing.Point(528, 504)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalculate.Size = New System.Drawing.Size(121, 49)
        Me.btnCalculate.TabIndex = 12
        Me.btnCalculate.Text = "Calculate Volumes"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'txtOutfile
        '
        Me.txtOutfile.AcceptsReturn = True
        Me.txtOutfile.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutfile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOutfile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutfile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutfile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOutfile.Location = New System.Drawing.Point(8, 144)
        Me.txtOutfile.MaxLength = 0
        Me.txtOutfile.Name = "txtOutfile"
        Me.txtOutfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutfile.Size = New System.Drawing.Size(657, 13)
        Me.txtOutfile.TabIndex = 17
        Me.txtOutfile.TabStop = False
        Me.txtOutfile.Text = "Text1"
        '
        'txtInfile
        '
        Me.txtInfile.AcceptsReturn = True
        Me.txtInfile.BackColor = System.Drawing.SystemColors.Window
        Me.txtInfile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInfile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInfile.Location = New System.Drawing.Point(8, 88)
        Me.txtInfile.MaxLength = 0
        Me.txtInfile.Name = "txtInfile"
        Me.txtInfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInfile.Size = New System.Drawing.Size(657, 13)
        Me.txtInfile.TabIndex = 15
        Me.txtInfile.TabStop = False
        Me.txtInfile.Text = "Text1"
        '
        'lblInstruction2
        '
        Me.lblInstruction2.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInstruction2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction2.ForeColor = System.Drawing.Color.Red
        Me.lblInstruction2.Location = New System.Drawing.Point(6, 6)
        Me.lblInstruction2.Name = "lblInstruction2"
        Me.lblInstruction2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction2.Size = New System.Drawing.Size(638, 24)
        Me.lblInstruction2.TabIndex = 42
        Me.lblInstruction2.Text = "You have chosen fixed format so you must specify the columns in which the data app" & _
            "ears."
        '
        'lblLastLine
        '
        Me.lblLastLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLastLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLastLine.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLastLine.Location = New System.Drawing.Point(440, 688)
        Me.lblLastLine.Name = "lblLastLine"
        Me.lblLastLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLastLine.Size = New System.Drawing.Size(161, 33)
        Me.lblLastLine.TabIndex = 40
        Me.lblLastLine.Text = "last line to process"
        '
        'lblFirstLine
        '
        Me.lblFirstLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFirstLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFirstLine.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFirstLine.Location = New System.Drawing.Point(8, 688)
        Me.lblFirstLine.Name = "lblFirstLine"
        Me.lblFirstLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirstLine.Size = New System.Drawing.Size(241, 33)
        Me.lblFirstLine.TabIndex = 38
        Me.lblFirstLine.Text = "first line in file with real data"
        '
        'lblFileLine
        '
        Me.lblFileLine.BackColor = System.Drawing.Color.Transparent
        Me.lblFileLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFileLine.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFileLine.Location = New System.Drawing.Point(414, 33)
        Me.lblFileLine.Name = "lblFileLine"
        Me.lblFileLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFileLine.Size = New System.Drawing.Size(127, 25)
        Me.lblFileLine.TabIndex = 32
        Me.lblFileLine.Text = "Line in File"
        '
        'lblCurrentEnd
        '
        Me.lblCurrentEnd.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCurrentEnd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentEnd.Location = New System.Drawing.Point(294, 33)
        Me.lblCurrentEnd.Name = "lblCurrentEnd"
        Me.lblCurrentEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrentEnd.Size = New System.Drawing.Size(49, 25)
        Me.lblCurrentEnd.TabIndex = 31
        Me.lblCurrentEnd.Text = "End"
        '
        'lblCurrentStart
        '
        Me.lblCurrentStart.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCurrentStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentStart.Location = New System.Drawing.Point(6, 33)
        Me.lblCurrentStart.Name = "lblCurrentStart"
        Me.lblCurrentStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrentStart.Size = New System.Drawing.Size(209, 25)
        Me.lblCurrentStart.TabIndex = 27
        Me.lblCurrentStart.Text = "Current Selection:    Start"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(497, 25)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Your input file (up to 100 lines shown) looks like this:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(289, 25)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Output file:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(289, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input file:"
        '
        'PanelFixedFormat1
        '
        Me.PanelFixedFormat1.Controls.Add(Me.txtFileLine)
        Me.PanelFixedFormat1.Controls.Add(Me.txtCurrentEnd)
        Me.PanelFixedFormat1.Controls.Add(Me.txtCurrentStart)
        Me.PanelFixedFormat1.Controls.Add(Me.lblFileLine)
        Me.PanelFixedFormat1.Controls.Add(Me.lblInstruction2)
        Me.PanelFixedFormat1.Controls.Add(Me.lblCurrentEnd)
        Me.PanelFixedFormat1.Controls.Add(Me.lblCurrentStart)
        Me.PanelFixedFormat1.Location = New System.Drawing.Point(4, 392)
        Me.PanelFixedFormat1.Name = "PanelFixedFormat1"
        Me.PanelFixedFormat1.Size = New System.Drawing.Size(671, 61)
        Me.PanelFixedFormat1.TabIndex = 51
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(171, 61)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(8, 8)
        Me.RichTextBox1.TabIndex = 52
        Me.RichTextBox1.Text = ""
        '
        'PanelFixedFormat2
        '
        Me.PanelFixedFormat2.Controls.Add(Me.btnTransferPlanted)
        Me.PanelFixedFormat2.Controls.Add(Me.txtPlanted_end)
        Me.PanelFixedFormat2.Controls.Add(Me.txtPlanted_start)
        Me.PanelFixedFormat2.Controls.Add(Me.lblPlanted)
        Me.PanelFixedFormat2.Controls.Add(Me.btnTransferSpecies)
        Me.PanelFixedFormat2.Controls.Add(Me.btnTransferHblc)
        Me.PanelFixedFormat2.Controls.Add(Me.btnTransferTotht)
        Me.PanelFixedFormat2.Controls.Add(Me.btnTransferDbh)
        Me.PanelFixedFormat2.Controls.Add(Me.btnTransferTreeID)
        Me.PanelFixedFormat2.Controls.Add(Me.txtSPC_end)
        Me.PanelFixedFormat2.Controls.Add(Me.txtSPC_start)
        Me.PanelFixedFormat2.Controls.Add(Me.txtHBLC_end)
        Me.PanelFixedFormat2.Controls.Add(Me.txtTotht_end)
        Me.PanelFixedFormat2.Controls.Add(Me.txtDBH_end)
        Me.PanelFixedFormat2.Controls.Add(Me.txtTreeID_end)
        Me.PanelFixedFormat2.Controls.Add(Me.txtHBLC_start)
        Me.PanelFixedFormat2.Controls.Add(Me.txtTotht_start)
        Me.PanelFixedFormat2.Controls.Add(Me.txtDBH_start)
        Me.PanelFixedFormat2.Controls.Add(Me.txtTreeID_start)
        Me.PanelFixedFormat2.Controls.Add(Me.lblSpecies)
        Me.PanelFixedFormat2.Controls.Add(Me.lblColHeadEnd)
        Me.PanelFixedFormat2.Controls.Add(Me.lblColHeadStart)
        Me.PanelFixedFormat2.Controls.Add(Me.lblHblc)
        Me.PanelFixedFormat2.Controls.Add(Me.lblTotht)
        Me.PanelFixedFormat2.Controls.Add(Me.lblDbh)
        Me.PanelFixedFormat2.Controls.Add(Me.lblTreeID)
        Me.PanelFixedFormat2.Controls.Add(Me.RichTextBox1)
        Me.PanelFixedFormat2.Location = New System.Drawing.Point(4, 452)
        Me.PanelFixedFormat2.Name = "PanelFixedFormat2"
        Me.PanelFixedFormat2.Size = New System.Drawing.Size(524, 226)
        Me.PanelFixedFormat2.TabIndex = 53
        '
        'btnTransferPlanted
        '
        Me.btnTransferPlanted.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferPlanted.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferPlanted.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferPlanted.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferPlanted.Location = New System.Drawing.Point(270, 193)
        Me.btnTransferPlanted.Name = "btnTransferPlanted"
        Me.btnTransferPlanted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferPlanted.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferPlanted.TabIndex = 78
        Me.btnTransferPlanted.TabStop = False
        Me.btnTransferPlanted.Text = "Transfer"
        Me.btnTransferPlanted.UseVisualStyleBackColor = False
        '
        'txtPlanted_end
        '
        Me.txtPlanted_end.AcceptsReturn = True
        Me.txtPlanted_end.BackColor = System.Drawing.SystemColors.Window
        Me.txtPlanted_end.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPlanted_end.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanted_end.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPlanted_end.Location = New System.Drawing.Point(438, 193)
        Me.txtPlanted_end.MaxLength = 0
        Me.txtPlanted_end.Name = "txtPlanted_end"
        Me.txtPlanted_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPlanted_end.Size = New System.Drawing.Size(65, 20)
        Me.txtPlanted_end.TabIndex = 76
        Me.txtPlanted_end.Text = "Text6"
        Me.txtPlanted_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPlanted_start
        '
        Me.txtPlanted_start.AcceptsReturn = True
        Me.txtPlanted_start.BackColor = System.Drawing.SystemColors.Window
        Me.txtPlanted_start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPlanted_start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanted_start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPlanted_start.Location = New System.Drawing.Point(358, 193)
        Me.txtPlanted_start.MaxLength = 0
        Me.txtPlanted_start.Name = "txtPlanted_start"
        Me.txtPlanted_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPlanted_start.Size = New System.Drawing.Size(65, 20)
        Me.txtPlanted_start.TabIndex = 75
        Me.txtPlanted_start.Text = "Text6"
        Me.txtPlanted_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPlanted
        '
        Me.lblPlanted.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPlanted.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPlanted.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanted.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPlanted.Location = New System.Drawing.Point(22, 193)
        Me.lblPlanted.Name = "lblPlanted"
        Me.lblPlanted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPlanted.Size = New System.Drawing.Size(241, 33)
        Me.lblPlanted.TabIndex = 77
        Me.lblPlanted.Text = "planted"
        '
        'btnTransferSpecies
        '
        Me.btnTransferSpecies.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferSpecies.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferSpecies.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferSpecies.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferSpecies.Location = New System.Drawing.Point(270, 164)
        Me.btnTransferSpecies.Name = "btnTransferSpecies"
        Me.btnTransferSpecies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferSpecies.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferSpecies.TabIndex = 74
        Me.btnTransferSpecies.TabStop = False
        Me.btnTransferSpecies.Text = "Transfer"
        Me.btnTransferSpecies.UseVisualStyleBackColor = False
        '
        'btnTransferHblc
        '
        Me.btnTransferHblc.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferHblc.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferHblc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferHblc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferHblc.Location = New System.Drawing.Point(270, 132)
        Me.btnTransferHblc.Name = "btnTransferHblc"
        Me.btnTransferHblc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferHblc.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferHblc.TabIndex = 73
        Me.btnTransferHblc.TabStop = False
        Me.btnTransferHblc.Text = "Transfer"
        Me.btnTransferHblc.UseVisualStyleBackColor = False
        '
        'btnTransferTotht
        '
        Me.btnTransferTotht.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferTotht.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferTotht.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferTotht.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferTotht.Location = New System.Drawing.Point(270, 100)
        Me.btnTransferTotht.Name = "btnTransferTotht"
        Me.btnTransferTotht.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferTotht.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferTotht.TabIndex = 72
        Me.btnTransferTotht.TabStop = False
        Me.btnTransferTotht.Text = "Transfer"
        Me.btnTransferTotht.UseVisualStyleBackColor = False
        '
        'btnTransferDbh
        '
        Me.btnTransferDbh.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferDbh.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferDbh.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferDbh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferDbh.Location = New System.Drawing.Point(270, 68)
        Me.btnTransferDbh.Name = "btnTransferDbh"
        Me.btnTransferDbh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferDbh.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferDbh.TabIndex = 71
        Me.btnTransferDbh.TabStop = False
        Me.btnTransferDbh.Text = "Transfer"
        Me.btnTransferDbh.UseVisualStyleBackColor = False
        '
        'btnTransferTreeID
        '
        Me.btnTransferTreeID.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransferTreeID.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransferTreeID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferTreeID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransferTreeID.Location = New System.Drawing.Point(270, 36)
        Me.btnTransferTreeID.Name = "btnTransferTreeID"
        Me.btnTransferTreeID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransferTreeID.Size = New System.Drawing.Size(81, 25)
        Me.btnTransferTreeID.TabIndex = 70
        Me.btnTransferTreeID.TabStop = False
        Me.btnTransferTreeID.Text = "Transfer"
        Me.btnTransferTreeID.UseVisualStyleBackColor = False
        '
        'txtSPC_end
        '
        Me.txtSPC_end.AcceptsReturn = True
        Me.txtSPC_end.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPC_end.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPC_end.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPC_end.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPC_end.Location = New System.Drawing.Point(438, 164)
        Me.txtSPC_end.MaxLength = 0
        Me.txtSPC_end.Name = "txtSPC_end"
        Me.txtSPC_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPC_end.Size = New System.Drawing.Size(65, 20)
        Me.txtSPC_end.TabIndex = 62
        Me.txtSPC_end.Text = "Text6"
        Me.txtSPC_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSPC_start
        '
        Me.txtSPC_start.AcceptsReturn = True
        Me.txtSPC_start.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPC_start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPC_start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSPC_start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPC_start.Location = New System.Drawing.Point(358, 164)
        Me.txtSPC_start.MaxLength = 0
        Me.txtSPC_start.Name = "txtSPC_start"
        Me.txtSPC_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSPC_start.Size = New System.Drawing.Size(65, 20)
        Me.txtSPC_start.TabIndex = 61
        Me.txtSPC_start.Text = "Text6"
        Me.txtSPC_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHBLC_end
        '
        Me.txtHBLC_end.AcceptsReturn = True
        Me.txtHBLC_end.BackColor = System.Drawing.SystemColors.Window
        Me.txtHBLC_end.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHBLC_end.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHBLC_end.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHBLC_end.Location = New System.Drawing.Point(438, 132)
        Me.txtHBLC_end.MaxLength = 0
        Me.txtHBLC_end.Name = "txtHBLC_end"
        Me.txtHBLC_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHBLC_end.Size = New System.Drawing.Size(65, 20)
        Me.txtHBLC_end.TabIndex = 60
        Me.txtHBLC_end.Text = "Text6"
        Me.txtHBLC_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotht_end
        '
        Me.txtTotht_end.AcceptsReturn = True
        Me.txtTotht_end.BackColor = System.Drawing.SystemColors.Window
        Me.txtTotht_end.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotht_end.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotht_end.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotht_end.Location = New System.Drawing.Point(438, 100)
        Me.txtTotht_end.MaxLength = 0
        Me.txtTotht_end.Name = "txtTotht_end"
        Me.txtTotht_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotht_end.Size = New System.Drawing.Size(65, 20)
        Me.txtTotht_end.TabIndex = 58
        Me.txtTotht_end.Text = "Text6"
        Me.txtTotht_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDBH_end
        '
        Me.txtDBH_end.AcceptsReturn = True
        Me.txtDBH_end.BackColor = System.Drawing.SystemColors.Window
        Me.txtDBH_end.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDBH_end.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDBH_end.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDBH_end.Location = New System.Drawing.Point(438, 68)
        Me.txtDBH_end.MaxLength = 0
        Me.txtDBH_end.Name = "txtDBH_end"
        Me.txtDBH_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDBH_end.Size = New System.Drawing.Size(65, 20)
        Me.txtDBH_end.TabIndex = 56
        Me.txtDBH_end.Text = "Text6"
        Me.txtDBH_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTreeID_end
        '
        Me.txtTreeID_end.AcceptsReturn = True
        Me.txtTreeID_end.BackColor = System.Drawing.SystemColors.Window
        Me.txtTreeID_end.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTreeID_end.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTreeID_end.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTreeID_end.Location = New System.Drawing.Point(438, 36)
        Me.txtTreeID_end.MaxLength = 0
        Me.txtTreeID_end.Name = "txtTreeID_end"
        Me.txtTreeID_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTreeID_end.Size = New System.Drawing.Size(65, 20)
        Me.txtTreeID_end.TabIndex = 54
        Me.txtTreeID_end.Text = "Text6"
        Me.txtTreeID_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHBLC_start
        '
        Me.txtHBLC_start.AcceptsReturn = True
        Me.txtHBLC_start.BackColor = System.Drawing.SystemColors.Window
        Me.txtHBLC_start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHBLC_start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHBLC_start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHBLC_start.Location = New System.Drawing.Point(358, 132)
        Me.txtHBLC_start.MaxLength = 0
        Me.txtHBLC_start.Name = "txtHBLC_start"
        Me.txtHBLC_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHBLC_start.Size = New System.Drawing.Size(65, 20)
        Me.txtHBLC_start.TabIndex = 59
        Me.txtHBLC_start.Text = "Text6"
        Me.txtHBLC_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotht_start
        '
        Me.txtTotht_start.AcceptsReturn = True
        Me.txtTotht_start.BackColor = System.Drawing.SystemColors.Window
        Me.txtTotht_start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotht_start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotht_start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotht_start.Location = New System.Drawing.Point(358, 100)
        Me.txtTotht_start.MaxLength = 0
        Me.txtTotht_start.Name = "txtTotht_start"
        Me.txtTotht_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotht_start.Size = New System.Drawing.Size(65, 20)
        Me.txtTotht_start.TabIndex = 57
        Me.txtTotht_start.Text = "Text6"
        Me.txtTotht_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDBH_start
        '
        Me.txtDBH_start.AcceptsReturn = True
        Me.txtDBH_start.BackColor = System.Drawing.SystemColors.Window
        Me.txtDBH_start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDBH_start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDBH_start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDBH_start.Location = New System.Drawing.Point(358, 68)
        Me.txtDBH_start.MaxLength = 0
        Me.txtDBH_start.Name = "txtDBH_start"
        Me.txtDBH_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDBH_start.Size = New System.Drawing.Size(65, 20)
        Me.txtDBH_start.TabIndex = 55
        Me.txtDBH_start.Text = "Text6"
        Me.txtDBH_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTreeID_start
        '
        Me.txtTreeID_start.AcceptsReturn = True
        Me.txtTreeID_start.BackColor = System.Drawing.SystemColors.Window
        Me.txtTreeID_start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTreeID_start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTreeID_start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTreeID_start.Location = New System.Drawing.Point(358, 36)
        Me.txtTreeID_start.MaxLength = 0
        Me.txtTreeID_start.Name = "txtTreeID_start"
        Me.txtTreeID_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTreeID_start.Size = New System.Drawing.Size(65, 20)
        Me.txtTreeID_start.TabIndex = 53
        Me.txtTreeID_start.Text = "Text6"
        Me.txtTreeID_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSpecies
        '
        Me.lblSpecies.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecies.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpecies.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecies.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSpecies.Location = New System.Drawing.Point(22, 164)
        Me.lblSpecies.Name = "lblSpecies"
        Me.lblSpecies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpecies.Size = New System.Drawing.Size(241, 33)
        Me.lblSpecies.TabIndex = 69
        Me.lblSpecies.Text = "species code"
        '
        'lblColHeadEnd
        '
        Me.lblColHeadEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblColHeadEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblColHeadEnd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColHeadEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblColHeadEnd.Location = New System.Drawing.Point(438, 4)
        Me.lblColHeadEnd.Name = "lblColHeadEnd"
        Me.lblColHeadEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblColHeadEnd.Size = New System.Drawing.Size(57, 25)
        Me.lblColHeadEnd.TabIndex = 68
        Me.lblColHeadEnd.Text = "end"
        '
        'lblColHeadStart
        '
        Me.lblColHeadStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblColHeadStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblColHeadStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColHeadStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblColHeadStart.Location = New System.Drawing.Point(366, 4)
        Me.lblColHeadStart.Name = "lblColHeadStart"
        Me.lblColHeadStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblColHeadStart.Size = New System.Drawing.Size(57, 25)
        Me.lblColHeadStart.TabIndex = 67
        Me.lblColHeadStart.Text = "start"
        '
        'lblHblc
        '
        Me.lblHblc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHblc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHblc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHblc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHblc.Location = New System.Drawing.Point(22, 132)
        Me.lblHblc.Name = "lblHblc"
        Me.lblHblc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHblc.Size = New System.Drawing.Size(241, 33)
        Me.lblHblc.TabIndex = 66
        Me.lblHblc.Text = "height to base of live crown"
        '
        'lblTotht
        '
        Me.lblTotht.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotht.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotht.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotht.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotht.Location = New System.Drawing.Point(22, 100)
        Me.lblTotht.Name = "lblTotht"
        Me.lblTotht.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotht.Size = New System.Drawing.Size(177, 33)
        Me.lblTotht.TabIndex = 65
        Me.lblTotht.Text = "total height"
        '
        'lblDbh
        '
        Me.lblDbh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDbh.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDbh.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDbh.Location = New System.Drawing.Point(22, 68)
        Me.lblDbh.Name = "lblDbh"
        Me.lblDbh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDbh.Size = New System.Drawing.Size(177, 33)
        Me.lblDbh.TabIndex = 64
        Me.lblDbh.Text = "dbh"
        '
        'lblTreeID
        '
        Me.lblTreeID.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTreeID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTreeID.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreeID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTreeID.Location = New System.Drawing.Point(22, 36)
        Me.lblTreeID.Name = "lblTreeID"
        Me.lblTreeID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTreeID.Size = New System.Drawing.Size(177, 33)
        Me.lblTreeID.TabIndex = 63
        Me.lblTreeID.Text = "tree identification"
        '
        'lstFormat
        '
        Me.lstFormat.BackColor = System.Drawing.SystemColors.Window
        Me.lstFormat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstFormat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFormat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstFormat.Location = New System.Drawing.Point(12, 364)
        Me.lstFormat.Name = "lstFormat"
        Me.lstFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstFormat.Size = New System.Drawing.Size(633, 26)
        Me.lstFormat.TabIndex = 55
        Me.lstFormat.Text = "Combo1"
        '
        'Instruction1
        '
        Me.Instruction1.BackColor = System.Drawing.Color.Transparent
        Me.Instruction1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Instruction1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instruction1.ForeColor = System.Drawing.Color.Red
        Me.Instruction1.Location = New System.Drawing.Point(12, 344)
        Me.Instruction1.Name = "Instruction1"
        Me.Instruction1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Instruction1.Size = New System.Drawing.Size(561, 17)
        Me.Instruction1.TabIndex = 54
        Me.Instruction1.Text = "Select the format of your file"
        '
        'FileFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(701, 746)
        Me.Controls.Add(Me.lstFormat)
        Me.Controls.Add(Me.Instruction1)
        Me.Controls.Add(Me.PanelFixedFormat2)
        Me.Controls.Add(Me.PanelFixedFormat1)
        Me.Controls.Add(Me.txtLastLine)
        Me.Controls.Add(Me.btnTransferStartLine)
        Me.Controls.Add(Me.txtFirstLine)
        Me.Controls.Add(Me.txtInputFileEdit)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnFileSelect)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.txtOutfile)
        Me.Controls.Add(Me.txtInfile)
        Me.Controls.Add(Me.lblLastLine)
        Me.Controls.Add(Me.lblFirstLine)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(11, 49)
        Me.Name = "FileFormat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "File Specification and Format"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.PanelFixedFormat1.ResumeLayout(False)
        Me.PanelFixedFormat1.PerformLayout()
        Me.PanelFixedFormat2.ResumeLayout(False)
        Me.PanelFixedFormat2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormatHelp As System.Windows.Forms.HelpProvider
    Public WithEvents about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelFixedFormat1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PanelFixedFormat2 As System.Windows.Forms.Panel
    Public WithEvents btnTransferSpecies As System.Windows.Forms.Button
    Public WithEvents btnTransferHblc As System.Windows.Forms.Button
    Public WithEvents btnTransferTotht As System.Windows.Forms.Button
    Public WithEvents btnTransferDbh As System.Windows.Forms.Button
    Public WithEvents btnTransferTreeID As System.Windows.Forms.Button
    Public WithEvents txtSPC_end As System.Windows.Forms.TextBox
    Public WithEvents txtSPC_start As System.Windows.Forms.TextBox
    Public WithEvents txtHBLC_end As System.Windows.Forms.TextBox
    Public WithEvents txtTotht_end As System.Windows.Forms.TextBox
    Public WithEvents txtDBH_end As System.Windows.Forms.TextBox
    Public WithEvents txtTreeID_end As System.Windows.Forms.TextBox
    Public WithEvents txtHBLC_start As System.Windows.Forms.TextBox
    Public WithEvents txtTotht_start As System.Windows.Forms.TextBox
    Public WithEvents txtDBH_start As System.Windows.Forms.TextBox
    Public WithEvents txtTreeID_start As System.Windows.Forms.TextBox
    Public WithEvents lblSpecies As System.Windows.Forms.Label
    Public WithEvents lblColHeadEnd As System.Windows.Forms.Label
    Public WithEvents lblColHeadStart As System.Windows.Forms.Label
    Public WithEvents lblHblc As System.Windows.Forms.Label
    Public WithEvents lblTotht As System.Windows.Forms.Label
    Public WithEvents lblDbh As System.Windows.Forms.Label
    Public WithEvents lblTreeID As System.Windows.Forms.Label
    Public WithEvents btnTransferPlanted As System.Windows.Forms.Button
    Public WithEvents txtPlanted_end As System.Windows.Forms.TextBox
    Public WithEvents txtPlanted_start As System.Windows.Forms.TextBox
    Public WithEvents lblPlanted As System.Windows.Forms.Label
    Public WithEvents lstFormat As System.Windows.Forms.ComboBox
    Public WithEvents Instruction1 As System.Windows.Forms.Label
#End Region 
End Class
