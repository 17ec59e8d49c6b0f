<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ON_BTN = New System.Windows.Forms.Button()
        Me.OFF_BTN = New System.Windows.Forms.Button()
        Me.EDU_RD = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RTL_RD = New System.Windows.Forms.RadioButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ON_BTN
        '
        Me.ON_BTN.Location = New System.Drawing.Point(16, 89)
        Me.ON_BTN.Margin = New System.Windows.Forms.Padding(4)
        Me.ON_BTN.Name = "ON_BTN"
        Me.ON_BTN.Size = New System.Drawing.Size(173, 50)
        Me.ON_BTN.TabIndex = 0
        Me.ON_BTN.Text = "Enable Developer mode"
        Me.ON_BTN.UseVisualStyleBackColor = True
        '
        'OFF_BTN
        '
        Me.OFF_BTN.Location = New System.Drawing.Point(432, 89)
        Me.OFF_BTN.Margin = New System.Windows.Forms.Padding(4)
        Me.OFF_BTN.Name = "OFF_BTN"
        Me.OFF_BTN.Size = New System.Drawing.Size(173, 50)
        Me.OFF_BTN.TabIndex = 1
        Me.OFF_BTN.Text = "Disable Developer mode"
        Me.OFF_BTN.UseVisualStyleBackColor = True
        '
        'EDU_RD
        '
        Me.EDU_RD.AutoSize = True
        Me.EDU_RD.Checked = True
        Me.EDU_RD.Location = New System.Drawing.Point(8, 24)
        Me.EDU_RD.Margin = New System.Windows.Forms.Padding(4)
        Me.EDU_RD.Name = "EDU_RD"
        Me.EDU_RD.Size = New System.Drawing.Size(85, 19)
        Me.EDU_RD.TabIndex = 2
        Me.EDU_RD.TabStop = True
        Me.EDU_RD.Text = "Education"
        Me.EDU_RD.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RTL_RD)
        Me.GroupBox1.Controls.Add(Me.EDU_RD)
        Me.GroupBox1.Location = New System.Drawing.Point(197, 84)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(227, 55)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Version"
        '
        'RTL_RD
        '
        Me.RTL_RD.AutoSize = True
        Me.RTL_RD.Location = New System.Drawing.Point(101, 24)
        Me.RTL_RD.Margin = New System.Windows.Forms.Padding(4)
        Me.RTL_RD.Name = "RTL_RD"
        Me.RTL_RD.Size = New System.Drawing.Size(105, 19)
        Me.RTL_RD.TabIndex = 4
        Me.RTL_RD.Text = "Home(Retail)"
        Me.RTL_RD.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 161)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(621, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(188, 19)
        Me.ToolStripStatusLabel1.Text = "Example Lab |"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(109, 19)
        Me.ToolStripStatusLabel2.Text = "EV3 Education"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Banner
        Me.PictureBox1.Location = New System.Drawing.Point(1, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(621, 71)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 185)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OFF_BTN)
        Me.Controls.Add(Me.ON_BTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EV3 Developer Mode Config Tool"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ON_BTN As System.Windows.Forms.Button
    Friend WithEvents OFF_BTN As System.Windows.Forms.Button
    Friend WithEvents EDU_RD As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RTL_RD As System.Windows.Forms.RadioButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
