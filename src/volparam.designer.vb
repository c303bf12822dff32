<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VolParam
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txt_smltopM = New System.Windows.Forms.TextBox
        Me.txt_stmphtM = New System.Windows.Forms.TextBox
        Me.txt_smldbhM = New System.Windows.Forms.TextBox
        Me.txt_smltopS = New System.Windows.Forms.TextBox
        Me.txt_stmphtS = New System.Windows.Forms.TextBox
        Me.txt_smldbhS = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Frame2 = New System.Windows.Forms.Panel
        Me.RadioTopInsideM = New System.Windows.Forms.RadioButton
        Me.RadioTopOutsideM = New System.Windows.Forms.RadioButton
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.RadioTopInsideS = New System.Windows.Forms.RadioButton
        Me.RadioTopOutsideS = New System.Windows.Forms.RadioButton
        Me.Save = New System.Windows.Forms.CheckBox
        Me.btnContinue = New System.Windows.Forms.Button
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_6 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me._File_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Exit_Renamed = New System.Windows.Forms.ToolStripMenuItem
        Me._Help_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Contents = New System.Windows.Forms.ToolStripMenuItem
        Me.About = New System.Windows.Forms.ToolStripMenuItem
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_smltopM
        '
        Me.txt_smltopM.Location = New System.Drawing.Point(29, 269)
        Me.txt_smltopM.Name = "txt_smltopM"
        Me.txt_smltopM.Size = New System.Drawing.Size(48, 20)
        Me.txt_smltopM.TabIndex = 55
        '
        'txt_stmphtM
        '
        Me.txt_stmphtM.Location = New System.Drawing.Point(29, 237)
        Me.txt_stmphtM.Name = "txt_stmphtM"
        Me.txt_stmphtM.Size = New System.Drawing.Size(48, 20)
        Me.txt_stmphtM.TabIndex = 54
        '
        'txt_smldbhM
        '
        Me.txt_smldbhM.Location = New System.Drawing.Point(29, 204)
        Me.txt_smldbhM.Name = "txt_smldbhM"
        Me.txt_smldbhM.Size = New System.Drawing.Size(48, 20)
        Me.txt_smldbhM.TabIndex = 53
        '
        'txt_smltopS
        '
        Me.txt_smltopS.Location = New System.Drawing.Point(28, 164)
        Me.txt_smltopS.Name = "txt_smltopS"
        Me.txt_smltopS.Size = New System.Drawing.Size(48, 20)
        Me.txt_smltopS.TabIndex = 52
        '
        'txt_stmphtS
        '
        Me.txt_stmphtS.Location = New System.Drawing.Point(28, 128)
        Me.txt_stmphtS.Name = "txt_stmphtS"
        Me.txt_stmphtS.Size = New System.Drawing.Size(48, 20)
        Me.txt_stmphtS.TabIndex = 51
        '
        'txt_smldbhS
        '
        Me.txt_smldbhS.Location = New System.Drawing.Point(28, 99)
        Me.txt_smldbhS.Name = "txt_smldbhS"
        Me.txt_smldbhS.Size = New System.Drawing.Size(48, 20)
        Me.txt_smldbhS.TabIndex = 50
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(151, 341)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(514, 70)
        Me.RichTextBox1.TabIndex = 49
        Me.RichTextBox1.Text = "These parameters come from the file volume.prm in the same directory as this prog" & _
            "ram.  You can alter them for just this run or check the box above Continue befo" & _
            "re continuing to save for future runs."
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Controls.Add(Me.RadioTopInsideM)
        Me.Frame2.Controls.Add(Me.RadioTopOutsideM)
        Me.Frame2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(265, 260)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(108, 41)
        Me.Frame2.TabIndex = 47
        Me.Frame2.Text = "Frame1"
        '
        'RadioTopInsideM
        '
        Me.RadioTopInsideM.AutoSize = True
        Me.RadioTopInsideM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioTopInsideM.Location = New System.Drawing.Point(0, 0)
        Me.RadioTopInsideM.Name = "RadioTopInsideM"
        Me.RadioTopInsideM.Size = New System.Drawing.Size(73, 23)
        Me.RadioTopInsideM.TabIndex = 1
        Me.RadioTopInsideM.TabStop = True
        Me.RadioTopInsideM.Text = "inside"
        Me.RadioTopInsideM.UseVisualStyleBackColor = True
        '
        'RadioTopOutsideM
        '
        Me.RadioTopOutsideM.AutoSize = True
        Me.RadioTopOutsideM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioTopOutsideM.Location = New System.Drawing.Point(0, 23)
        Me.RadioTopOutsideM.Name = "RadioTopOutsideM"
        Me.RadioTopOutsideM.Size = New System.Drawing.Size(84, 23)
        Me.RadioTopOutsideM.TabIndex = 0
        Me.RadioTopOutsideM.TabStop = True
        Me.RadioTopOutsideM.Text = "outside"
        Me.RadioTopOutsideM.UseVisualStyleBackColor = True
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.RadioTopInsideS)
        Me.Frame1.Controls.Add(Me.RadioTopOutsideS)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(265, 156)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(108, 45)
        Me.Frame1.TabIndex = 46
        Me.Frame1.Text = "Frame1"
        '
        'RadioTopInsideS
        '
        Me.RadioTopInsideS.AutoSize = True
        Me.RadioTopInsideS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioTopInsideS.Location = New System.Drawing.Point(7, 0)
        Me.RadioTopInsideS.Name = "RadioTopInsideS"
        Me.RadioTopInsideS.Size = New System.Drawing.Size(73, 23)
        Me.RadioTopInsideS.TabIndex = 1
        Me.RadioTopInsideS.TabStop = True
        Me.RadioTopInsideS.Text = "inside"
        Me.RadioTopInsideS.UseVisualStyleBackColor = True
        '
        'RadioTopOutsideS
        '
        Me.RadioTopOutsideS.AutoSize = True
        Me.RadioTopOutsideS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioTopOutsideS.Location = New System.Drawing.Point(7, 24)
        Me.RadioTopOutsideS.Name = "RadioTopOutsideS"
        Me.RadioTopOutsideS.Size = New System.Drawing.Size(84, 23)
        Me.RadioTopOutsideS.TabIndex = 0
        Me.RadioTopOutsideS.TabStop = True
        Me.RadioTopOutsideS.Text = "outside"
        Me.RadioTopOutsideS.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Save.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Save.Location = New System.Drawing.Point(633, 140)
        Me.Save.Name = "Save"
        Me.Save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Save.Size = New System.Drawing.Size(145, 49)
        Me.Save.TabIndex = 38
        Me.Save.Text = "Save for future runs"
        Me.Save.UseVisualStyleBackColor = False
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.SystemColors.Control
        Me.btnContinue.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnContinue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnContinue.Location = New System.Drawing.Point(649, 204)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnContinue.Size = New System.Drawing.Size(121, 41)
        Me.btnContinue.TabIndex = 37
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Transparent
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.Location = New System.Drawing.Point(81, 268)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(185, 25)
        Me._Label2_4.TabIndex = 48
        Me._Label2_4.Text = "Smallest top diameter"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(81, 164)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(185, 25)
        Me._Label2_1.TabIndex = 45
        Me._Label2_1.Text = "Smallest top diameter"
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.Color.Transparent
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_6.Location = New System.Drawing.Point(379, 164)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(313, 25)
        Me._Label2_6.TabIndex = 44
        Me._Label2_6.Text = "bark for sawtimber (inches)"
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.Transparent
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_5.Location = New System.Drawing.Point(374, 268)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(321, 25)
        Me._Label2_5.TabIndex = 43
        Me._Label2_5.Text = " bark for merchantable volume (inches)"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_3.Location = New System.Drawing.Point(81, 236)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(441, 25)
        Me._Label2_3.TabIndex = 42
        Me._Label2_3.Text = "Height of stumps for merchantable volume (feet)"
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_2.Location = New System.Drawing.Point(81, 204)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(441, 25)
        Me._Label2_2.TabIndex = 41
        Me._Label2_2.Text = "Smallest dbh for merchantable volume (inches)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(81, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(345, 25)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Height of stumps for sawtimber (feet)"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.MenuText
        Me._Label2_0.Location = New System.Drawing.Point(81, 100)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(385, 25)
        Me._Label2_0.TabIndex = 39
        Me._Label2_0.Text = "Smallest dbh for sawtimber (inches)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(203, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(428, 27)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Current volume calculating parameters"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._File_1, Me._Help_2})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(813, 24)
        Me.MainMenu1.TabIndex = 57
        '
        '_File_1
        '
        Me._File_1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Exit_Renamed})
        Me._File_1.Name = "_File_1"
        Me._File_1.Size = New System.Drawing.Size(37, 20)
        Me._File_1.Text = "File"
        '
        'Exit_Renamed
        '
        Me.Exit_Renamed.Name = "Exit_Renamed"
        Me.Exit_Renamed.Size = New System.Drawing.Size(92, 22)
        Me.Exit_Renamed.Text = "Exit"
        '
        '_Help_2
        '
        Me._Help_2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Contents, Me.About})
        Me._Help_2.Name = "_Help_2"
        Me._Help_2.Size = New System.Drawing.Size(44, 20)
        Me._Help_2.Text = "Help"
        '
        'Contents
        '
        Me.Contents.Name = "Contents"
        Me.Contents.Size = New System.Drawing.Size(152, 22)
        Me.Contents.Text = "Contents"
        '
        'About
        '
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(152, 22)
        Me.About.Text = "About"
        '
        'VolParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(813, 446)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.txt_smltopM)
        Me.Controls.Add(Me.txt_stmphtM)
        Me.Controls.Add(Me.txt_smldbhM)
        Me.Controls.Add(Me.txt_smltopS)
        Me.Controls.Add(Me.txt_stmphtS)
        Me.Controls.Add(Me.txt_smldbhS)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label2_6)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me.Label1)
        Me.Name = "VolParam"
        Me.Text = "VolParam"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_smltopM As System.Windows.Forms.TextBox
    Friend WithEvents txt_stmphtM As System.Windows.Forms.TextBox
    Friend WithEvents txt_smldbhM As System.Windows.Forms.TextBox
    Friend WithEvents txt_smltopS As System.Windows.Forms.TextBox
    Friend WithEvents txt_stmphtS As System.Windows.Forms.TextBox
    Friend WithEvents txt_smldbhS As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Public WithEvents Frame2 As System.Windows.Forms.Panel
    Friend WithEvents RadioTopInsideM As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTopOutsideM As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents RadioTopInsideS As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTopOutsideS As System.Windows.Forms.RadioButton
    Public WithEvents Save As System.Windows.Forms.CheckBox
    Public WithEvents btnContinue As System.Windows.Forms.Button
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents _File_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Exit_Renamed As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _Help_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Contents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents About As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
