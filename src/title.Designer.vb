<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class title
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(title))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.txtAuthor = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.lblDescribe = New System.Windows.Forms.Label()
        Me.LumberImage = New System.Windows.Forms.PictureBox()
        Me.TreeImage = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.LumberImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame2.Controls.Add(Me.txtAuthor)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(0, 296)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(833, 297)
        Me.Frame2.TabIndex = 3
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " "
        Me.ToolTip1.SetToolTip(Me.Frame2, "Click to proceed or wait 7 seconds.")
        '
        'txtAuthor
        '
        Me.txtAuthor.AcceptsReturn = True
        Me.txtAuthor.BackColor = System.Drawing.SystemColors.Window
        Me.txtAuthor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAuthor.Enabled = False
        Me.txtAuthor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuthor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAuthor.Location = New System.Drawing.Point(136, 16)
        Me.txtAuthor.MaxLength = 0
        Me.txtAuthor.Multiline = True
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.ReadOnly = True
        Me.txtAuthor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAuthor.Size = New System.Drawing.Size(529, 225)
        Me.txtAuthor.TabIndex = 4
        Me.txtAuthor.TabStop = False
        Me.txtAuthor.Text = resources.GetString("txtAuthor.Text")
        Me.ToolTip1.SetToolTip(Me.txtAuthor, "Click to proceed or wait 7 seconds.")
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.lblDescribe)
        Me.Frame1.Controls.Add(Me.LumberImage)
        Me.Frame1.Controls.Add(Me.TreeImage)
        Me.Frame1.Controls.Add(Me.lblTitle)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(-8, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(841, 289)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame1, "Click to proceed or wait 7 seconds.")
        '
        'lblDescribe
        '
        Me.lblDescribe.BackColor = System.Drawing.Color.Transparent
        Me.lblDescribe.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescribe.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescribe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDescribe.Location = New System.Drawing.Point(108, 192)
        Me.lblDescribe.Name = "lblDescribe"
        Me.lblDescribe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescribe.Size = New System.Drawing.Size(617, 89)
        Me.lblDescribe.TabIndex = 2
        Me.lblDescribe.Text = "A program that uses taper functions to calculate volume to any merchantability st" & _
            "andards that you desire."
        Me.lblDescribe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblDescribe, "Click to proceed or wait 7 seconds.")
        '
        'LumberImage
        '
        Me.LumberImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.LumberImage.Image = CType(resources.GetObject("LumberImage.Image"), System.Drawing.Image)
        Me.LumberImage.Location = New System.Drawing.Point(584, 41)
        Me.LumberImage.Name = "LumberImage"
        Me.LumberImage.Size = New System.Drawing.Size(224, 119)
        Me.LumberImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LumberImage.TabIndex = 3
        Me.LumberImage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LumberImage, "Click to proceed or wait 7 seconds.")
        '
        'TreeImage
        '
        Me.TreeImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeImage.Image = CType(resources.GetObject("TreeImage.Image"), System.Drawing.Image)
        Me.TreeImage.Location = New System.Drawing.Point(8, 32)
        Me.TreeImage.Name = "TreeImage"
        Me.TreeImage.Size = New System.Drawing.Size(224, 128)
        Me.TreeImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TreeImage.TabIndex = 4
        Me.TreeImage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TreeImage, "Click to proceed or wait 7 seconds.")
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(248, 31)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(329, 129)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "PINEVOL"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblTitle, "Click to proceed or wait 7 seconds.")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 7000
        '
        'title
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(832, 541)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(335, 241)
        Me.Name = "title"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pinevol"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        CType(Me.LumberImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents txtAuthor As System.Windows.Forms.TextBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents lblDescribe As System.Windows.Forms.Label
    Public WithEvents LumberImage As System.Windows.Forms.PictureBox
    Public WithEvents TreeImage As System.Windows.Forms.PictureBox
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
End Class
