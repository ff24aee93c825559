<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class APACHE_II评分查询
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Pf25cTB = New System.Windows.Forms.TextBox()
        Me.Pf15cTB = New System.Windows.Forms.TextBox()
        Me.Pf2025cTB = New System.Windows.Forms.TextBox()
        Me.Pf1015cTB = New System.Windows.Forms.TextBox()
        Me.HfButton = New System.Windows.Forms.Button()
        Me.BfButton = New System.Windows.Forms.Button()
        Me.DrButton = New System.Windows.Forms.Button()
        Me.RLabel = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Pf010cTB = New System.Windows.Forms.TextBox()
        Me.BzButton = New System.Windows.Forms.Button()
        Me.Pf1520cTB = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Pf25aTB = New System.Windows.Forms.TextBox()
        Me.Pf25bTB = New System.Windows.Forms.TextBox()
        Me.Pf15aTB = New System.Windows.Forms.TextBox()
        Me.Pf15bTB = New System.Windows.Forms.TextBox()
        Me.Pf2025aTB = New System.Windows.Forms.TextBox()
        Me.Pf2025bTB = New System.Windows.Forms.TextBox()
        Me.Pf010bTB = New System.Windows.Forms.TextBox()
        Me.Pf010aTB = New System.Windows.Forms.TextBox()
        Me.Pf1015aTB = New System.Windows.Forms.TextBox()
        Me.Pf1520aTB = New System.Windows.Forms.TextBox()
        Me.Pf1015bTB = New System.Windows.Forms.TextBox()
        Me.Pf1520bTB = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ScButton = New System.Windows.Forms.Button()
        Me.CxButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.XgButton = New System.Windows.Forms.Button()
        Me.DcButton = New System.Windows.Forms.Button()
        Me.DyButton = New System.Windows.Forms.Button()
        Me.ZyhTB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.XmTB = New System.Windows.Forms.TextBox()
        Me.grid = New unvell.ReoGrid.ReoGridControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(68, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(710, 24)
        Me.Label11.TabIndex = 167
        Me.Label11.Text = "试用版本，无法使用相关功能，请购买后使用，详情查看帮助！"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(748, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 33)
        Me.Label8.TabIndex = 142
        Me.Label8.Text = "预计死亡率%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(693, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 33)
        Me.Label9.TabIndex = 141
        Me.Label9.Text = "率%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(642, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 33)
        Me.Label10.TabIndex = 140
        Me.Label10.Text = "人数"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(474, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 33)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "预计死亡率%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(419, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 33)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "率%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(368, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 33)
        Me.Label7.TabIndex = 137
        Me.Label7.Text = "人数"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pf25cTB
        '
        Me.Pf25cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf25cTB.Location = New System.Drawing.Point(762, 84)
        Me.Pf25cTB.Name = "Pf25cTB"
        Me.Pf25cTB.ReadOnly = True
        Me.Pf25cTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf25cTB.TabIndex = 136
        Me.Pf25cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf15cTB
        '
        Me.Pf15cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf15cTB.Location = New System.Drawing.Point(214, 43)
        Me.Pf15cTB.Name = "Pf15cTB"
        Me.Pf15cTB.ReadOnly = True
        Me.Pf15cTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf15cTB.TabIndex = 131
        Me.Pf15cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf2025cTB
        '
        Me.Pf2025cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf2025cTB.Location = New System.Drawing.Point(762, 43)
        Me.Pf2025cTB.Name = "Pf2025cTB"
        Me.Pf2025cTB.ReadOnly = True
        Me.Pf2025cTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf2025cTB.TabIndex = 135
        Me.Pf2025cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf1015cTB
        '
        Me.Pf1015cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf1015cTB.Location = New System.Drawing.Point(488, 43)
        Me.Pf1015cTB.Name = "Pf1015cTB"
        Me.Pf1015cTB.ReadOnly = True
        Me.Pf1015cTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf1015cTB.TabIndex = 133
        Me.Pf1015cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HfButton
        '
        Me.HfButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.HfButton.Location = New System.Drawing.Point(866, 96)
        Me.HfButton.Name = "HfButton"
        Me.HfButton.Size = New System.Drawing.Size(79, 32)
        Me.HfButton.TabIndex = 184
        Me.HfButton.Text = "恢复"
        Me.HfButton.UseVisualStyleBackColor = True
        '
        'BfButton
        '
        Me.BfButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.BfButton.Location = New System.Drawing.Point(866, 53)
        Me.BfButton.Name = "BfButton"
        Me.BfButton.Size = New System.Drawing.Size(79, 32)
        Me.BfButton.TabIndex = 183
        Me.BfButton.Text = "备份"
        Me.BfButton.UseVisualStyleBackColor = True
        '
        'DrButton
        '
        Me.DrButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DrButton.Location = New System.Drawing.Point(866, 10)
        Me.DrButton.Name = "DrButton"
        Me.DrButton.Size = New System.Drawing.Size(79, 32)
        Me.DrButton.TabIndex = 182
        Me.DrButton.Text = "导入"
        Me.DrButton.UseVisualStyleBackColor = True
        '
        'RLabel
        '
        Me.RLabel.AutoSize = True
        Me.RLabel.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RLabel.ForeColor = System.Drawing.Color.Red
        Me.RLabel.Location = New System.Drawing.Point(119, 18)
        Me.RLabel.Name = "RLabel"
        Me.RLabel.Size = New System.Drawing.Size(62, 16)
        Me.RLabel.TabIndex = 181
        Me.RLabel.Text = "100.00"
        Me.RLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(91, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 14)
        Me.Label12.TabIndex = 180
        Me.Label12.Text = "R值:"
        '
        'Pf010cTB
        '
        Me.Pf010cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf010cTB.Location = New System.Drawing.Point(214, 84)
        Me.Pf010cTB.Name = "Pf010cTB"
        Me.Pf010cTB.ReadOnly = True
        Me.Pf010cTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf010cTB.TabIndex = 132
        Me.Pf010cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BzButton
        '
        Me.BzButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.BzButton.Location = New System.Drawing.Point(866, 139)
        Me.BzButton.Name = "BzButton"
        Me.BzButton.Size = New System.Drawing.Size(79, 32)
        Me.BzButton.TabIndex = 185
        Me.BzButton.Text = "帮助"
        Me.BzButton.UseVisualStyleBackColor = True
        '
        'Pf1520cTB
        '
        Me.Pf1520cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf1520cTB.Location = New System.Drawing.Point(488, 84)
        Me.Pf1520cTB.Name = "Pf1520cTB"
        Me.Pf1520cTB.ReadOnly = True
        Me.Pf1520cTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf1520cTB.TabIndex = 134
        Me.Pf1520cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Pf25cTB)
        Me.GroupBox2.Controls.Add(Me.Pf15cTB)
        Me.GroupBox2.Controls.Add(Me.Pf2025cTB)
        Me.GroupBox2.Controls.Add(Me.Pf010cTB)
        Me.GroupBox2.Controls.Add(Me.Pf1015cTB)
        Me.GroupBox2.Controls.Add(Me.Pf1520cTB)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Pf25aTB)
        Me.GroupBox2.Controls.Add(Me.Pf25bTB)
        Me.GroupBox2.Controls.Add(Me.Pf15aTB)
        Me.GroupBox2.Controls.Add(Me.Pf15bTB)
        Me.GroupBox2.Controls.Add(Me.Pf2025aTB)
        Me.GroupBox2.Controls.Add(Me.Pf2025bTB)
        Me.GroupBox2.Controls.Add(Me.Pf010bTB)
        Me.GroupBox2.Controls.Add(Me.Pf010aTB)
        Me.GroupBox2.Controls.Add(Me.Pf1015aTB)
        Me.GroupBox2.Controls.Add(Me.Pf1520aTB)
        Me.GroupBox2.Controls.Add(Me.Pf1015bTB)
        Me.GroupBox2.Controls.Add(Me.Pf1520bTB)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(847, 117)
        Me.GroupBox2.TabIndex = 179
        Me.GroupBox2.TabStop = False
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(200, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(78, 33)
        Me.Label77.TabIndex = 130
        Me.Label77.Text = "预计死亡率%"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pf25aTB
        '
        Me.Pf25aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf25aTB.Location = New System.Drawing.Point(636, 84)
        Me.Pf25aTB.Name = "Pf25aTB"
        Me.Pf25aTB.ReadOnly = True
        Me.Pf25aTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf25aTB.TabIndex = 129
        Me.Pf25aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf25bTB
        '
        Me.Pf25bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf25bTB.Location = New System.Drawing.Point(699, 84)
        Me.Pf25bTB.Name = "Pf25bTB"
        Me.Pf25bTB.ReadOnly = True
        Me.Pf25bTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf25bTB.TabIndex = 127
        Me.Pf25bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf15aTB
        '
        Me.Pf15aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf15aTB.Location = New System.Drawing.Point(88, 43)
        Me.Pf15aTB.Name = "Pf15aTB"
        Me.Pf15aTB.ReadOnly = True
        Me.Pf15aTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf15aTB.TabIndex = 107
        Me.Pf15aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf15bTB
        '
        Me.Pf15bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf15bTB.Location = New System.Drawing.Point(151, 43)
        Me.Pf15bTB.Name = "Pf15bTB"
        Me.Pf15bTB.ReadOnly = True
        Me.Pf15bTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf15bTB.TabIndex = 109
        Me.Pf15bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf2025aTB
        '
        Me.Pf2025aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf2025aTB.Location = New System.Drawing.Point(636, 43)
        Me.Pf2025aTB.Name = "Pf2025aTB"
        Me.Pf2025aTB.ReadOnly = True
        Me.Pf2025aTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf2025aTB.TabIndex = 125
        Me.Pf2025aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf2025bTB
        '
        Me.Pf2025bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf2025bTB.Location = New System.Drawing.Point(699, 43)
        Me.Pf2025bTB.Name = "Pf2025bTB"
        Me.Pf2025bTB.ReadOnly = True
        Me.Pf2025bTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf2025bTB.TabIndex = 123
        Me.Pf2025bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf010bTB
        '
        Me.Pf010bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf010bTB.Location = New System.Drawing.Point(151, 84)
        Me.Pf010bTB.Name = "Pf010bTB"
        Me.Pf010bTB.ReadOnly = True
        Me.Pf010bTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf010bTB.TabIndex = 113
        Me.Pf010bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf010aTB
        '
        Me.Pf010aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf010aTB.Location = New System.Drawing.Point(88, 84)
        Me.Pf010aTB.Name = "Pf010aTB"
        Me.Pf010aTB.ReadOnly = True
        Me.Pf010aTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf010aTB.TabIndex = 111
        Me.Pf010aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf1015aTB
        '
        Me.Pf1015aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf1015aTB.Location = New System.Drawing.Point(362, 43)
        Me.Pf1015aTB.Name = "Pf1015aTB"
        Me.Pf1015aTB.ReadOnly = True
        Me.Pf1015aTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf1015aTB.TabIndex = 117
        Me.Pf1015aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf1520aTB
        '
        Me.Pf1520aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf1520aTB.Location = New System.Drawing.Point(362, 84)
        Me.Pf1520aTB.Name = "Pf1520aTB"
        Me.Pf1520aTB.ReadOnly = True
        Me.Pf1520aTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf1520aTB.TabIndex = 121
        Me.Pf1520aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf1015bTB
        '
        Me.Pf1015bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf1015bTB.Location = New System.Drawing.Point(425, 43)
        Me.Pf1015bTB.Name = "Pf1015bTB"
        Me.Pf1015bTB.ReadOnly = True
        Me.Pf1015bTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf1015bTB.TabIndex = 115
        Me.Pf1015bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pf1520bTB
        '
        Me.Pf1520bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Pf1520bTB.Location = New System.Drawing.Point(425, 84)
        Me.Pf1520bTB.Name = "Pf1520bTB"
        Me.Pf1520bTB.ReadOnly = True
        Me.Pf1520bTB.Size = New System.Drawing.Size(50, 21)
        Me.Pf1520bTB.TabIndex = 119
        Me.Pf1520bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(12, 80)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 31)
        Me.Label45.TabIndex = 113
        Me.Label45.Text = "<10分"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(145, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(62, 33)
        Me.Label57.TabIndex = 111
        Me.Label57.Text = "率%"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label56.Location = New System.Drawing.Point(94, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 33)
        Me.Label56.TabIndex = 109
        Me.Label56.Text = "人数"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(560, 80)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 31)
        Me.Label55.TabIndex = 128
        Me.Label55.Text = "≥25分"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(12, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 31)
        Me.Label44.TabIndex = 108
        Me.Label44.Text = "≥15分"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(560, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(74, 31)
        Me.Label53.TabIndex = 124
        Me.Label53.Text = "20≤X＜25"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(286, 39)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(74, 31)
        Me.Label49.TabIndex = 116
        Me.Label49.Text = "10≤X＜15"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(286, 80)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(74, 31)
        Me.Label51.TabIndex = 120
        Me.Label51.Text = "15≤X＜20"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScButton
        '
        Me.ScButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ScButton.Location = New System.Drawing.Point(688, 10)
        Me.ScButton.Name = "ScButton"
        Me.ScButton.Size = New System.Drawing.Size(79, 32)
        Me.ScButton.TabIndex = 172
        Me.ScButton.Text = "删除"
        Me.ScButton.UseVisualStyleBackColor = True
        '
        'CxButton
        '
        Me.CxButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CxButton.Location = New System.Drawing.Point(421, 10)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(79, 32)
        Me.CxButton.TabIndex = 169
        Me.CxButton.Text = "查询"
        Me.CxButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(50, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.TabIndex = 171
        Me.Label5.Text = "9999"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(10, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 14)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "总数:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(181, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "姓名："
        '
        'XgButton
        '
        Me.XgButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.XgButton.Location = New System.Drawing.Point(599, 10)
        Me.XgButton.Name = "XgButton"
        Me.XgButton.Size = New System.Drawing.Size(79, 32)
        Me.XgButton.TabIndex = 178
        Me.XgButton.Text = "修改"
        Me.XgButton.UseVisualStyleBackColor = True
        '
        'DcButton
        '
        Me.DcButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DcButton.Location = New System.Drawing.Point(777, 10)
        Me.DcButton.Name = "DcButton"
        Me.DcButton.Size = New System.Drawing.Size(79, 32)
        Me.DcButton.TabIndex = 177
        Me.DcButton.Text = "导出到EXCEL"
        Me.DcButton.UseVisualStyleBackColor = True
        '
        'DyButton
        '
        Me.DyButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.DyButton.Location = New System.Drawing.Point(510, 10)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(79, 32)
        Me.DyButton.TabIndex = 176
        Me.DyButton.Text = "打印"
        Me.DyButton.UseVisualStyleBackColor = True
        '
        'ZyhTB
        '
        Me.ZyhTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(352, 15)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Size = New System.Drawing.Size(64, 23)
        Me.ZyhTB.TabIndex = 175
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(295, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 174
        Me.Label2.Text = "住院号："
        '
        'XmTB
        '
        Me.XmTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.XmTB.Location = New System.Drawing.Point(224, 15)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Size = New System.Drawing.Size(64, 23)
        Me.XmTB.TabIndex = 168
        '
        'grid
        '
        Me.grid.BackColor = System.Drawing.Color.White
        Me.grid.ColumnHeaderContextMenuStrip = Nothing
        Me.grid.LeadHeaderContextMenuStrip = Nothing
        Me.grid.Location = New System.Drawing.Point(395, 74)
        Me.grid.Name = "grid"
        Me.grid.RowHeaderContextMenuStrip = Nothing
        Me.grid.Script = Nothing
        Me.grid.SheetTabContextMenuStrip = Nothing
        Me.grid.SheetTabNewButtonVisible = True
        Me.grid.SheetTabVisible = True
        Me.grid.SheetTabWidth = 98
        Me.grid.ShowScrollEndSpacing = True
        Me.grid.Size = New System.Drawing.Size(291, 78)
        Me.grid.TabIndex = 259
        Me.grid.Text = "ReoGridControl1"
        Me.grid.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 31)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(937, 312)
        Me.DataGridView1.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grid)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(949, 344)
        Me.GroupBox1.TabIndex = 173
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "数据表"
        '
        'APACHE_II评分查询
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(961, 530)
        Me.Controls.Add(Me.XmTB)
        Me.Controls.Add(Me.HfButton)
        Me.Controls.Add(Me.BfButton)
        Me.Controls.Add(Me.DrButton)
        Me.Controls.Add(Me.RLabel)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.BzButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ScButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.XgButton)
        Me.Controls.Add(Me.DcButton)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.ZyhTB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "APACHE_II评分查询"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "APACHE_II评分~数据查询"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Pf25cTB As TextBox
    Friend WithEvents Pf15cTB As TextBox
    Friend WithEvents Pf2025cTB As TextBox
    Friend WithEvents Pf1015cTB As TextBox
    Friend WithEvents HfButton As Button
    Friend WithEvents BfButton As Button
    Friend WithEvents DrButton As Button
    Friend WithEvents RLabel As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Pf010cTB As TextBox
    Friend WithEvents BzButton As Button
    Friend WithEvents Pf1520cTB As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label77 As Label
    Friend WithEvents Pf25aTB As TextBox
    Friend WithEvents Pf25bTB As TextBox
    Friend WithEvents Pf15aTB As TextBox
    Friend WithEvents Pf15bTB As TextBox
    Friend WithEvents Pf2025aTB As TextBox
    Friend WithEvents Pf2025bTB As TextBox
    Friend WithEvents Pf010bTB As TextBox
    Friend WithEvents Pf010aTB As TextBox
    Friend WithEvents Pf1015aTB As TextBox
    Friend WithEvents Pf1520aTB As TextBox
    Friend WithEvents Pf1015bTB As TextBox
    Friend WithEvents Pf1520bTB As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents ScButton As Button
    Friend WithEvents CxButton As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents XgButton As Button
    Friend WithEvents DcButton As Button
    Friend WithEvents DyButton As Button
    Friend WithEvents ZyhTB As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents XmTB As TextBox
    Friend WithEvents grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
End Class
