<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mode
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
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents interactivemode As System.Windows.Forms.Button
    Public WithEvents batchmode As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.interactivemode = New System.Windows.Forms.Button
        Me.batchmode = New System.Windows.Forms.Button
        Me.file = New System.Windows.Forms.ToolStripMenuItem
        Me.exit_Renamed = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnucontents = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuabout = New System.Windows.Forms.ToolStripMenuItem
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.CausesValidation = False
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Enabled = False
        Me.Text1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(72, 368)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(529, 89)
        Me.Text1.TabIndex = 2
        Me.Text1.TabStop = False
        Me.Text1.Text = "You can read data from a file (batch) and write output volumes to a file or you c" & _
            "an " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interactively supply data and get immediate results (interactive)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'interactivemode
        '
        Me.interactivemode.BackColor = System.Drawing.SystemColors.Control
        Me.interactivemode.Cursor = System.Windows.Forms.Cursors.Default
        Me.interactivemode.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.interactivemode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.interactivemode.Location = New System.Drawing.Point(240, 224)
        Me.interactivemode.Name = "interactivemode"
        Me.interactivemode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.interactivemode.Size = New System.Drawing.Size(200, 54)
        Me.interactivemode.TabIndex = 1
        Me.interactivemode.Text = "Interactive"
        Me.interactivemode.UseVisualStyleBackColor = False
        '
        'batchmode
        '
        Me.batchmode.BackColor = System.Drawing.SystemColors.Control
        Me.batchmode.Cursor = System.Windows.Forms.Cursors.Default
        Me.batchmode.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.batchmode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.batchmode.Location = New System.Drawing.Point(240, 152)
        Me.batchmode.Name = "batchmode"
        Me.batchmode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.batchmode.Size = New System.Drawing.Size(200, 54)
        Me.batchmode.TabIndex = 0
        Me.batchmode.Text = "Batch"
        Me.batchmode.UseVisualStyleBackColor = False
        '
        'file
        '
        Me.file.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.exit_Renamed})
        Me.file.Name = "file"
        Me.file.Size = New System.Drawing.Size(37, 20)
        Me.file.Text = "File"
        '
        'exit_Renamed
        '
        Me.exit_Renamed.Name = "exit_Renamed"
        Me.exit_Renamed.Size = New System.Drawing.Size(92, 22)
        Me.exit_Renamed.Text = "Exit"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnucontents, Me.mnuabout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnucontents
        '
        Me.mnucontents.Name = "mnucontents"
        Me.mnucontents.Size = New System.Drawing.Size(174, 22)
        Me.mnucontents.Text = "Contents"
        '
        'mnuabout
        '
        Me.mnuabout.Name = "mnuabout"
        Me.mnuabout.Size = New System.Drawing.Size(174, 22)
        Me.mnuabout.Text = "About"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.file, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(679, 24)
        Me.MainMenu1.TabIndex = 3
        '
        'Mode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(679, 562)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.interactivemode)
        Me.Controls.Add(Me.batchmode)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(11, 49)
        Me.Name = "Mode"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Mode of Operation"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents file As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents exit_Renamed As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnucontents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuabout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region 
End Class
