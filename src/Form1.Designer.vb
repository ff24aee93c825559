<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.YyTB = New System.Windows.Forms.TextBox()
        Me.SjlrButton = New System.Windows.Forms.Button()
        Me.CxButton = New System.Windows.Forms.Button()
        Me.ApacheButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "注册医院："
        '
        'YyTB
        '
        Me.YyTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.YyTB.Location = New System.Drawing.Point(100, 20)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.ReadOnly = True
        Me.YyTB.Size = New System.Drawing.Size(260, 23)
        Me.YyTB.TabStop = False
        '
        'SjlrButton
        '
        Me.SjlrButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.SjlrButton.Location = New System.Drawing.Point(20, 60)
        Me.SjlrButton.Name = "SjlrButton"
        Me.SjlrButton.Size = New System.Drawing.Size(110, 40)
        Me.SjlrButton.TabIndex = 0
        Me.SjlrButton.Text = "数据录入"
        '
        'CxButton
        '
        Me.CxButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CxButton.Location = New System.Drawing.Point(135, 60)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(110, 40)
        Me.CxButton.TabIndex = 1
        Me.CxButton.Text = "查询"
        '
        'ApacheButton
        '
        Me.ApacheButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ApacheButton.Location = New System.Drawing.Point(250, 60)
        Me.ApacheButton.Name = "ApacheButton"
        Me.ApacheButton.Size = New System.Drawing.Size(110, 40)
        Me.ApacheButton.TabIndex = 2
        Me.ApacheButton.Text = "APACHE评分"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 120)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.SjlrButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.ApacheButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ICU信息化系统"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents YyTB As TextBox
    Friend WithEvents SjlrButton As Button
    Friend WithEvents CxButton As Button
    Friend WithEvents ApacheButton As Button
End Class
