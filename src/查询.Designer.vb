Partial Class 查询
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cxButton = New System.Windows.Forms.Button()
        Me.scButton = New System.Windows.Forms.Button()
        Me.xgButton = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.jbxxDGV = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sxButton = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pf25cTB = New System.Windows.Forms.TextBox()
        Me.pf15cTB = New System.Windows.Forms.TextBox()
        Me.pf2025cTB = New System.Windows.Forms.TextBox()
        Me.pf010cTB = New System.Windows.Forms.TextBox()
        Me.pf1015cTB = New System.Windows.Forms.TextBox()
        Me.pf1520cTB = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.pf25aTB = New System.Windows.Forms.TextBox()
        Me.pf25bTB = New System.Windows.Forms.TextBox()
        Me.pf15aTB = New System.Windows.Forms.TextBox()
        Me.pf15bTB = New System.Windows.Forms.TextBox()
        Me.pf2025aTB = New System.Windows.Forms.TextBox()
        Me.pf2025bTB = New System.Windows.Forms.TextBox()
        Me.pf010bTB = New System.Windows.Forms.TextBox()
        Me.pf010aTB = New System.Windows.Forms.TextBox()
        Me.pf1015aTB = New System.Windows.Forms.TextBox()
        Me.pf1520aTB = New System.Windows.Forms.TextBox()
        Me.pf1015bTB = New System.Windows.Forms.TextBox()
        Me.pf1520bTB = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.gr3 = New System.Windows.Forms.TextBox()
        Me.gr13 = New System.Windows.Forms.TextBox()
        Me.gr2 = New System.Windows.Forms.TextBox()
        Me.gr12 = New System.Windows.Forms.TextBox()
        Me.gr1 = New System.Windows.Forms.TextBox()
        Me.gr11 = New System.Windows.Forms.TextBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.grbw11a = New System.Windows.Forms.TextBox()
        Me.grbw11b = New System.Windows.Forms.TextBox()
        Me.grbw11L = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.grbw10L = New System.Windows.Forms.Label()
        Me.grbw9L = New System.Windows.Forms.Label()
        Me.grbw8L = New System.Windows.Forms.Label()
        Me.grbw6a = New System.Windows.Forms.TextBox()
        Me.grbw6b = New System.Windows.Forms.TextBox()
        Me.grbw10a = New System.Windows.Forms.TextBox()
        Me.grbw10b = New System.Windows.Forms.TextBox()
        Me.grbw7b = New System.Windows.Forms.TextBox()
        Me.grbw7a = New System.Windows.Forms.TextBox()
        Me.grbw8a = New System.Windows.Forms.TextBox()
        Me.grbw9a = New System.Windows.Forms.TextBox()
        Me.grbw8b = New System.Windows.Forms.TextBox()
        Me.grbw9b = New System.Windows.Forms.TextBox()
        Me.grbw7L = New System.Windows.Forms.Label()
        Me.grbw6L = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.grbw3L = New System.Windows.Forms.Label()
        Me.grbw4L = New System.Windows.Forms.Label()
        Me.grbw5L = New System.Windows.Forms.Label()
        Me.grbw1L = New System.Windows.Forms.Label()
        Me.grbw1b = New System.Windows.Forms.TextBox()
        Me.grbw1a = New System.Windows.Forms.TextBox()
        Me.grbw2a = New System.Windows.Forms.TextBox()
        Me.grbw2b = New System.Windows.Forms.TextBox()
        Me.grbw3b = New System.Windows.Forms.TextBox()
        Me.grbw3a = New System.Windows.Forms.TextBox()
        Me.grbw4a = New System.Windows.Forms.TextBox()
        Me.grbw5a = New System.Windows.Forms.TextBox()
        Me.grbw4b = New System.Windows.Forms.TextBox()
        Me.grbw5b = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.grbw2L = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.zbj3L = New System.Windows.Forms.Label()
        Me.zbj4L = New System.Windows.Forms.Label()
        Me.zbj5L = New System.Windows.Forms.Label()
        Me.zbj1L = New System.Windows.Forms.Label()
        Me.zbj1b = New System.Windows.Forms.TextBox()
        Me.zbj1a = New System.Windows.Forms.TextBox()
        Me.zbj2a = New System.Windows.Forms.TextBox()
        Me.zbj2b = New System.Windows.Forms.TextBox()
        Me.zbj3b = New System.Windows.Forms.TextBox()
        Me.zbj3a = New System.Windows.Forms.TextBox()
        Me.zbj4a = New System.Windows.Forms.TextBox()
        Me.zbj5a = New System.Windows.Forms.TextBox()
        Me.zbj4b = New System.Windows.Forms.TextBox()
        Me.zbj5b = New System.Windows.Forms.TextBox()
        Me.zbj2L = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.zbj10L = New System.Windows.Forms.Label()
        Me.zbj9L = New System.Windows.Forms.Label()
        Me.zbj8L = New System.Windows.Forms.Label()
        Me.zbj6a = New System.Windows.Forms.TextBox()
        Me.zbj6b = New System.Windows.Forms.TextBox()
        Me.zbj10a = New System.Windows.Forms.TextBox()
        Me.zbj10b = New System.Windows.Forms.TextBox()
        Me.zbj7b = New System.Windows.Forms.TextBox()
        Me.zbj7a = New System.Windows.Forms.TextBox()
        Me.zbj8a = New System.Windows.Forms.TextBox()
        Me.zbj9a = New System.Windows.Forms.TextBox()
        Me.zbj8b = New System.Windows.Forms.TextBox()
        Me.zbj9b = New System.Windows.Forms.TextBox()
        Me.zbj7L = New System.Windows.Forms.Label()
        Me.zbj6L = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.grxxk1 = New System.Windows.Forms.TextBox()
        Me.grxxk0 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Bundle6 = New System.Windows.Forms.TextBox()
        Me.Bundle16 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Bundle7 = New System.Windows.Forms.TextBox()
        Me.Bundle17 = New System.Windows.Forms.TextBox()
        Me.Bundle18 = New System.Windows.Forms.TextBox()
        Me.Bundle8 = New System.Windows.Forms.TextBox()
        Me.Bundle9 = New System.Windows.Forms.TextBox()
        Me.Bundle19 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Bundle11 = New System.Windows.Forms.TextBox()
        Me.Bundle1 = New System.Windows.Forms.TextBox()
        Me.Bundle2 = New System.Windows.Forms.TextBox()
        Me.Bundle12 = New System.Windows.Forms.TextBox()
        Me.Bundle13 = New System.Windows.Forms.TextBox()
        Me.Bundle3 = New System.Windows.Forms.TextBox()
        Me.Bundle4 = New System.Windows.Forms.TextBox()
        Me.Bundle5 = New System.Windows.Forms.TextBox()
        Me.Bundle14 = New System.Windows.Forms.TextBox()
        Me.Bundle15 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.rqfb15 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.rqfb14 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.rqfb11 = New System.Windows.Forms.TextBox()
        Me.rqfb5 = New System.Windows.Forms.TextBox()
        Me.rqfb1 = New System.Windows.Forms.TextBox()
        Me.rqfb2 = New System.Windows.Forms.TextBox()
        Me.rqfb4 = New System.Windows.Forms.TextBox()
        Me.rqfb12 = New System.Windows.Forms.TextBox()
        Me.rqfb13 = New System.Windows.Forms.TextBox()
        Me.rqfb3 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.rqfb20 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rqfb19 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.rqfb18 = New System.Windows.Forms.TextBox()
        Me.rqfb6 = New System.Windows.Forms.TextBox()
        Me.rqfb9 = New System.Windows.Forms.TextBox()
        Me.rqfb16 = New System.Windows.Forms.TextBox()
        Me.rqfb8 = New System.Windows.Forms.TextBox()
        Me.rqfb10 = New System.Windows.Forms.TextBox()
        Me.rqfb7 = New System.Windows.Forms.TextBox()
        Me.rqfb17 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.cyksDGV = New System.Windows.Forms.DataGridView()
        Me.ryksDGV = New System.Windows.Forms.DataGridView()
        Me.dcButton = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Month = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.kjcxButton = New System.Windows.Forms.Button()
        Me.Year = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.DrButton = New System.Windows.Forms.Button()
        Me.HfButton = New System.Windows.Forms.Button()
        Me.dyButton = New System.Windows.Forms.Button()
        Me.BfButton = New System.Windows.Forms.Button()
        Me.YwyljgDGV = New System.Windows.Forms.DataGridView()
        Me.RcyYwTB = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.RcyJzTB = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.RcyPtTB = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        CType(Me.jbxxDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.cyksDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ryksDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.YwyljgDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(11, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "姓名："
        '
        'cxButton
        '
        Me.cxButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.cxButton.Location = New System.Drawing.Point(16, 20)
        Me.cxButton.Name = "cxButton"
        Me.cxButton.Size = New System.Drawing.Size(79, 32)
        Me.cxButton.TabIndex = 2
        Me.cxButton.Text = "查询"
        Me.cxButton.UseVisualStyleBackColor = True
        '
        'scButton
        '
        Me.scButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.scButton.Location = New System.Drawing.Point(16, 92)
        Me.scButton.Name = "scButton"
        Me.scButton.Size = New System.Drawing.Size(79, 32)
        Me.scButton.TabIndex = 7
        Me.scButton.Text = "删除"
        Me.scButton.UseVisualStyleBackColor = True
        '
        'xgButton
        '
        Me.xgButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.xgButton.Location = New System.Drawing.Point(16, 56)
        Me.xgButton.Name = "xgButton"
        Me.xgButton.Size = New System.Drawing.Size(79, 32)
        Me.xgButton.TabIndex = 6
        Me.xgButton.Text = "修改"
        Me.xgButton.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox2.Location = New System.Drawing.Point(45, 18)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(55, 21)
        Me.TextBox2.TabIndex = 1
        '
        'jbxxDGV
        '
        Me.jbxxDGV.AllowUserToAddRows = False
        Me.jbxxDGV.AllowUserToDeleteRows = False
        Me.jbxxDGV.AllowUserToResizeColumns = False
        Me.jbxxDGV.AllowUserToResizeRows = False
        Me.jbxxDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.jbxxDGV.Location = New System.Drawing.Point(6, 22)
        Me.jbxxDGV.Name = "jbxxDGV"
        Me.jbxxDGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jbxxDGV.RowTemplate.Height = 23
        Me.jbxxDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.jbxxDGV.Size = New System.Drawing.Size(975, 312)
        Me.jbxxDGV.TabIndex = 8
        Me.jbxxDGV.VirtualMode = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.jbxxDGV)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 421)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(987, 342)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "数据表"
        '
        'sxButton
        '
        Me.sxButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.sxButton.Location = New System.Drawing.Point(16, 128)
        Me.sxButton.Name = "sxButton"
        Me.sxButton.Size = New System.Drawing.Size(79, 32)
        Me.sxButton.TabIndex = 43
        Me.sxButton.Text = "刷新"
        Me.sxButton.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(589, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(85, 19)
        Me.ComboBox1.TabIndex = 94
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label38.Location = New System.Drawing.Point(540, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 12)
        Me.Label38.TabIndex = 95
        Me.Label38.Text = "医疗组："
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(525, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 96
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DateTimePicker2.Location = New System.Drawing.Point(387, 19)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(105, 21)
        Me.DateTimePicker2.TabIndex = 100
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(350, 23)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 12)
        Me.Label39.TabIndex = 99
        Me.Label39.Text = "结束："
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DateTimePicker1.Location = New System.Drawing.Point(238, 19)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(105, 21)
        Me.DateTimePicker1.TabIndex = 97
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label40.Location = New System.Drawing.Point(201, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 12)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "开始："
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(142, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 12)
        Me.Label41.TabIndex = 101
        Me.Label41.Text = "入科日期："
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.CheckBox3.Location = New System.Drawing.Point(126, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 102
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label78)
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox2)
        Me.TabPage8.Controls.Add(Me.GroupBox5)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(857, 326)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "一般数据/APACHE II评分相关"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(58, 299)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(710, 24)
        Me.Label78.TabIndex = 168
        Me.Label78.Text = "试用版本，无法使用相关功能，请购买后使用，详情查看帮助！"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox7)
        Me.GroupBox15.Controls.Add(Me.TextBox10)
        Me.GroupBox15.Controls.Add(Me.Label5)
        Me.GroupBox15.Controls.Add(Me.Label7)
        Me.GroupBox15.Controls.Add(Me.TextBox6)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Controls.Add(Me.Label9)
        Me.GroupBox15.Controls.Add(Me.TextBox8)
        Me.GroupBox15.Controls.Add(Me.Label10)
        Me.GroupBox15.Controls.Add(Me.TextBox9)
        Me.GroupBox15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox15.Location = New System.Drawing.Point(234, 19)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(212, 276)
        Me.GroupBox15.TabIndex = 137
        Me.GroupBox15.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox7.Location = New System.Drawing.Point(104, 75)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(50, 21)
        Me.TextBox7.TabIndex = 29
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox10.Location = New System.Drawing.Point(104, 198)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(50, 21)
        Me.TextBox10.TabIndex = 35
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(20, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 31)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "平均分"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(6, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 31)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "预计死亡率%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox6.Location = New System.Drawing.Point(104, 34)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(50, 21)
        Me.TextBox6.TabIndex = 27
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(20, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 31)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "死亡+放弃"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(11, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 31)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "实际死亡率%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox8.Location = New System.Drawing.Point(104, 157)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(50, 21)
        Me.TextBox8.TabIndex = 31
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(6, 194)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 31)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "标化病死指数"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox9.Location = New System.Drawing.Point(104, 116)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(50, 21)
        Me.TextBox9.TabIndex = 33
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pf25cTB)
        Me.GroupBox2.Controls.Add(Me.pf15cTB)
        Me.GroupBox2.Controls.Add(Me.pf2025cTB)
        Me.GroupBox2.Controls.Add(Me.pf010cTB)
        Me.GroupBox2.Controls.Add(Me.pf1015cTB)
        Me.GroupBox2.Controls.Add(Me.pf1520cTB)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.pf25aTB)
        Me.GroupBox2.Controls.Add(Me.pf25bTB)
        Me.GroupBox2.Controls.Add(Me.pf15aTB)
        Me.GroupBox2.Controls.Add(Me.pf15bTB)
        Me.GroupBox2.Controls.Add(Me.pf2025aTB)
        Me.GroupBox2.Controls.Add(Me.pf2025bTB)
        Me.GroupBox2.Controls.Add(Me.pf010bTB)
        Me.GroupBox2.Controls.Add(Me.pf010aTB)
        Me.GroupBox2.Controls.Add(Me.pf1015aTB)
        Me.GroupBox2.Controls.Add(Me.pf1520aTB)
        Me.GroupBox2.Controls.Add(Me.pf1015bTB)
        Me.GroupBox2.Controls.Add(Me.pf1520bTB)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(452, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(329, 276)
        Me.GroupBox2.TabIndex = 136
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "APACHE II评分"
        '
        'pf25cTB
        '
        Me.pf25cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf25cTB.Location = New System.Drawing.Point(240, 239)
        Me.pf25cTB.Name = "pf25cTB"
        Me.pf25cTB.ReadOnly = True
        Me.pf25cTB.Size = New System.Drawing.Size(50, 21)
        Me.pf25cTB.TabIndex = 136
        Me.pf25cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf15cTB
        '
        Me.pf15cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf15cTB.Location = New System.Drawing.Point(240, 34)
        Me.pf15cTB.Name = "pf15cTB"
        Me.pf15cTB.ReadOnly = True
        Me.pf15cTB.Size = New System.Drawing.Size(50, 21)
        Me.pf15cTB.TabIndex = 131
        Me.pf15cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf2025cTB
        '
        Me.pf2025cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf2025cTB.Location = New System.Drawing.Point(240, 198)
        Me.pf2025cTB.Name = "pf2025cTB"
        Me.pf2025cTB.ReadOnly = True
        Me.pf2025cTB.Size = New System.Drawing.Size(50, 21)
        Me.pf2025cTB.TabIndex = 135
        Me.pf2025cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf010cTB
        '
        Me.pf010cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf010cTB.Location = New System.Drawing.Point(240, 75)
        Me.pf010cTB.Name = "pf010cTB"
        Me.pf010cTB.ReadOnly = True
        Me.pf010cTB.Size = New System.Drawing.Size(50, 21)
        Me.pf010cTB.TabIndex = 132
        Me.pf010cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf1015cTB
        '
        Me.pf1015cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf1015cTB.Location = New System.Drawing.Point(240, 116)
        Me.pf1015cTB.Name = "pf1015cTB"
        Me.pf1015cTB.ReadOnly = True
        Me.pf1015cTB.Size = New System.Drawing.Size(50, 21)
        Me.pf1015cTB.TabIndex = 133
        Me.pf1015cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf1520cTB
        '
        Me.pf1520cTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf1520cTB.Location = New System.Drawing.Point(240, 157)
        Me.pf1520cTB.Name = "pf1520cTB"
        Me.pf1520cTB.ReadOnly = True
        Me.pf1520cTB.Size = New System.Drawing.Size(50, 21)
        Me.pf1520cTB.TabIndex = 134
        Me.pf1520cTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(226, -9)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(78, 33)
        Me.Label77.TabIndex = 130
        Me.Label77.Text = "预计死亡率%"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pf25aTB
        '
        Me.pf25aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf25aTB.Location = New System.Drawing.Point(110, 239)
        Me.pf25aTB.Name = "pf25aTB"
        Me.pf25aTB.ReadOnly = True
        Me.pf25aTB.Size = New System.Drawing.Size(50, 21)
        Me.pf25aTB.TabIndex = 129
        Me.pf25aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf25bTB
        '
        Me.pf25bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf25bTB.Location = New System.Drawing.Point(175, 239)
        Me.pf25bTB.Name = "pf25bTB"
        Me.pf25bTB.ReadOnly = True
        Me.pf25bTB.Size = New System.Drawing.Size(50, 21)
        Me.pf25bTB.TabIndex = 127
        Me.pf25bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf15aTB
        '
        Me.pf15aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf15aTB.Location = New System.Drawing.Point(110, 34)
        Me.pf15aTB.Name = "pf15aTB"
        Me.pf15aTB.ReadOnly = True
        Me.pf15aTB.Size = New System.Drawing.Size(50, 21)
        Me.pf15aTB.TabIndex = 107
        Me.pf15aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf15bTB
        '
        Me.pf15bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf15bTB.Location = New System.Drawing.Point(175, 34)
        Me.pf15bTB.Name = "pf15bTB"
        Me.pf15bTB.ReadOnly = True
        Me.pf15bTB.Size = New System.Drawing.Size(50, 21)
        Me.pf15bTB.TabIndex = 109
        Me.pf15bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf2025aTB
        '
        Me.pf2025aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf2025aTB.Location = New System.Drawing.Point(110, 198)
        Me.pf2025aTB.Name = "pf2025aTB"
        Me.pf2025aTB.ReadOnly = True
        Me.pf2025aTB.Size = New System.Drawing.Size(50, 21)
        Me.pf2025aTB.TabIndex = 125
        Me.pf2025aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf2025bTB
        '
        Me.pf2025bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf2025bTB.Location = New System.Drawing.Point(175, 198)
        Me.pf2025bTB.Name = "pf2025bTB"
        Me.pf2025bTB.ReadOnly = True
        Me.pf2025bTB.Size = New System.Drawing.Size(50, 21)
        Me.pf2025bTB.TabIndex = 123
        Me.pf2025bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf010bTB
        '
        Me.pf010bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf010bTB.Location = New System.Drawing.Point(175, 75)
        Me.pf010bTB.Name = "pf010bTB"
        Me.pf010bTB.ReadOnly = True
        Me.pf010bTB.Size = New System.Drawing.Size(50, 21)
        Me.pf010bTB.TabIndex = 113
        Me.pf010bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf010aTB
        '
        Me.pf010aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf010aTB.Location = New System.Drawing.Point(110, 75)
        Me.pf010aTB.Name = "pf010aTB"
        Me.pf010aTB.ReadOnly = True
        Me.pf010aTB.Size = New System.Drawing.Size(50, 21)
        Me.pf010aTB.TabIndex = 111
        Me.pf010aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf1015aTB
        '
        Me.pf1015aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf1015aTB.Location = New System.Drawing.Point(110, 116)
        Me.pf1015aTB.Name = "pf1015aTB"
        Me.pf1015aTB.ReadOnly = True
        Me.pf1015aTB.Size = New System.Drawing.Size(50, 21)
        Me.pf1015aTB.TabIndex = 117
        Me.pf1015aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf1520aTB
        '
        Me.pf1520aTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf1520aTB.Location = New System.Drawing.Point(110, 157)
        Me.pf1520aTB.Name = "pf1520aTB"
        Me.pf1520aTB.ReadOnly = True
        Me.pf1520aTB.Size = New System.Drawing.Size(50, 21)
        Me.pf1520aTB.TabIndex = 121
        Me.pf1520aTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf1015bTB
        '
        Me.pf1015bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf1015bTB.Location = New System.Drawing.Point(175, 116)
        Me.pf1015bTB.Name = "pf1015bTB"
        Me.pf1015bTB.ReadOnly = True
        Me.pf1015bTB.Size = New System.Drawing.Size(50, 21)
        Me.pf1015bTB.TabIndex = 115
        Me.pf1015bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pf1520bTB
        '
        Me.pf1520bTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pf1520bTB.Location = New System.Drawing.Point(175, 157)
        Me.pf1520bTB.Name = "pf1520bTB"
        Me.pf1520bTB.ReadOnly = True
        Me.pf1520bTB.Size = New System.Drawing.Size(50, 21)
        Me.pf1520bTB.TabIndex = 119
        Me.pf1520bTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(12, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 31)
        Me.Label45.TabIndex = 113
        Me.Label45.Text = "<10分"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(166, -9)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(62, 33)
        Me.Label57.TabIndex = 111
        Me.Label57.Text = "收治率%"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label56.Location = New System.Drawing.Point(116, -9)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 33)
        Me.Label56.TabIndex = 109
        Me.Label56.Text = "人数"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(12, 235)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 31)
        Me.Label55.TabIndex = 128
        Me.Label55.Text = "≥25分"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(12, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 31)
        Me.Label44.TabIndex = 108
        Me.Label44.Text = "≥15分"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(12, 194)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(74, 31)
        Me.Label53.TabIndex = 124
        Me.Label53.Text = "20≤X＜25"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(12, 112)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(74, 31)
        Me.Label49.TabIndex = 116
        Me.Label49.Text = "10≤X＜15"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(12, 153)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(74, 31)
        Me.Label51.TabIndex = 120
        Me.Label51.Text = "15≤X＜20"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox3)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.TextBox38)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.TextBox37)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.Controls.Add(Me.TextBox36)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(212, 276)
        Me.GroupBox5.TabIndex = 134
        Me.GroupBox5.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox3.Location = New System.Drawing.Point(80, 75)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox3.TabIndex = 22
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(27, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 31)
        Me.Label14.TabIndex = 108
        Me.Label14.Text = "男"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(19, 235)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 31)
        Me.Label13.TabIndex = 107
        Me.Label13.Text = "未出科"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox5.Location = New System.Drawing.Point(110, 34)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox5.TabIndex = 26
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox38.Location = New System.Drawing.Point(110, 198)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(50, 21)
        Me.TextBox38.TabIndex = 105
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label43.Location = New System.Drawing.Point(19, 194)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(87, 31)
        Me.Label43.TabIndex = 106
        Me.Label43.Text = "住院≥30天"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(27, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 31)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "人数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox37.Location = New System.Drawing.Point(110, 157)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(50, 21)
        Me.TextBox37.TabIndex = 103
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(13, 153)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(98, 31)
        Me.Label42.TabIndex = 104
        Me.Label42.Text = "平均住院日"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(27, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 31)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "平均年龄"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox1.Location = New System.Drawing.Point(110, 116)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox1.TabIndex = 19
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox36.Location = New System.Drawing.Point(110, 239)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(50, 21)
        Me.TextBox36.TabIndex = 92
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox4.Location = New System.Drawing.Point(149, 75)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox4.TabIndex = 24
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(101, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 31)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "女"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.CheckBox4)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.gr3)
        Me.TabPage7.Controls.Add(Me.gr13)
        Me.TabPage7.Controls.Add(Me.gr2)
        Me.TabPage7.Controls.Add(Me.gr12)
        Me.TabPage7.Controls.Add(Me.gr1)
        Me.TabPage7.Controls.Add(Me.gr11)
        Me.TabPage7.Controls.Add(Me.TabControl3)
        Me.TabPage7.Controls.Add(Me.Label76)
        Me.TabPage7.Controls.Add(Me.Label75)
        Me.TabPage7.Controls.Add(Me.Label74)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(857, 326)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "感染及病原菌"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(664, 25)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 167
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(682, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 31)
        Me.Label24.TabIndex = 166
        Me.Label24.Text = "感染性休克"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gr3
        '
        Me.gr3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.gr3.Location = New System.Drawing.Point(436, 21)
        Me.gr3.Name = "gr3"
        Me.gr3.ReadOnly = True
        Me.gr3.Size = New System.Drawing.Size(50, 21)
        Me.gr3.TabIndex = 122
        Me.gr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gr13
        '
        Me.gr13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.gr13.Location = New System.Drawing.Point(496, 21)
        Me.gr13.Name = "gr13"
        Me.gr13.ReadOnly = True
        Me.gr13.Size = New System.Drawing.Size(50, 21)
        Me.gr13.TabIndex = 123
        Me.gr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gr2
        '
        Me.gr2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.gr2.Location = New System.Drawing.Point(267, 21)
        Me.gr2.Name = "gr2"
        Me.gr2.ReadOnly = True
        Me.gr2.Size = New System.Drawing.Size(50, 21)
        Me.gr2.TabIndex = 119
        Me.gr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gr12
        '
        Me.gr12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.gr12.Location = New System.Drawing.Point(327, 21)
        Me.gr12.Name = "gr12"
        Me.gr12.ReadOnly = True
        Me.gr12.Size = New System.Drawing.Size(50, 21)
        Me.gr12.TabIndex = 120
        Me.gr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gr1
        '
        Me.gr1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.gr1.Location = New System.Drawing.Point(100, 21)
        Me.gr1.Name = "gr1"
        Me.gr1.ReadOnly = True
        Me.gr1.Size = New System.Drawing.Size(50, 21)
        Me.gr1.TabIndex = 116
        Me.gr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gr11
        '
        Me.gr11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.gr11.Location = New System.Drawing.Point(160, 21)
        Me.gr11.Name = "gr11"
        Me.gr11.ReadOnly = True
        Me.gr11.Size = New System.Drawing.Size(50, 21)
        Me.gr11.TabIndex = 117
        Me.gr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Location = New System.Drawing.Point(6, 54)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(845, 266)
        Me.TabControl3.TabIndex = 165
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Controls.Add(Me.GroupBox9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(837, 240)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "感染部位"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.grbw11a)
        Me.GroupBox14.Controls.Add(Me.grbw11b)
        Me.GroupBox14.Controls.Add(Me.grbw11L)
        Me.GroupBox14.Controls.Add(Me.Label81)
        Me.GroupBox14.Controls.Add(Me.Label90)
        Me.GroupBox14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox14.Location = New System.Drawing.Point(545, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(261, 231)
        Me.GroupBox14.TabIndex = 164
        Me.GroupBox14.TabStop = False
        '
        'grbw11a
        '
        Me.grbw11a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw11a.Location = New System.Drawing.Point(120, 34)
        Me.grbw11a.Name = "grbw11a"
        Me.grbw11a.ReadOnly = True
        Me.grbw11a.Size = New System.Drawing.Size(50, 21)
        Me.grbw11a.TabIndex = 130
        Me.grbw11a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw11b
        '
        Me.grbw11b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw11b.Location = New System.Drawing.Point(189, 34)
        Me.grbw11b.Name = "grbw11b"
        Me.grbw11b.ReadOnly = True
        Me.grbw11b.Size = New System.Drawing.Size(50, 21)
        Me.grbw11b.TabIndex = 132
        Me.grbw11b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw11L
        '
        Me.grbw11L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw11L.Location = New System.Drawing.Point(6, 30)
        Me.grbw11L.Name = "grbw11L"
        Me.grbw11L.Size = New System.Drawing.Size(104, 31)
        Me.grbw11L.TabIndex = 143
        Me.grbw11L.Text = "其他部位感染"
        Me.grbw11L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label81.Location = New System.Drawing.Point(177, -6)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 33)
        Me.Label81.TabIndex = 111
        Me.Label81.Text = "率%"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(107, -6)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(79, 33)
        Me.Label90.TabIndex = 109
        Me.Label90.Text = "人数"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.grbw10L)
        Me.GroupBox13.Controls.Add(Me.grbw9L)
        Me.GroupBox13.Controls.Add(Me.grbw8L)
        Me.GroupBox13.Controls.Add(Me.grbw6a)
        Me.GroupBox13.Controls.Add(Me.grbw6b)
        Me.GroupBox13.Controls.Add(Me.grbw10a)
        Me.GroupBox13.Controls.Add(Me.grbw10b)
        Me.GroupBox13.Controls.Add(Me.grbw7b)
        Me.GroupBox13.Controls.Add(Me.grbw7a)
        Me.GroupBox13.Controls.Add(Me.grbw8a)
        Me.GroupBox13.Controls.Add(Me.grbw9a)
        Me.GroupBox13.Controls.Add(Me.grbw8b)
        Me.GroupBox13.Controls.Add(Me.grbw9b)
        Me.GroupBox13.Controls.Add(Me.grbw7L)
        Me.GroupBox13.Controls.Add(Me.grbw6L)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.Label117)
        Me.GroupBox13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox13.Location = New System.Drawing.Point(278, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(261, 231)
        Me.GroupBox13.TabIndex = 163
        Me.GroupBox13.TabStop = False
        '
        'grbw10L
        '
        Me.grbw10L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw10L.Location = New System.Drawing.Point(6, 194)
        Me.grbw10L.Name = "grbw10L"
        Me.grbw10L.Size = New System.Drawing.Size(104, 31)
        Me.grbw10L.TabIndex = 150
        Me.grbw10L.Text = "皮肤软组织感染"
        Me.grbw10L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw9L
        '
        Me.grbw9L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw9L.Location = New System.Drawing.Point(6, 153)
        Me.grbw9L.Name = "grbw9L"
        Me.grbw9L.Size = New System.Drawing.Size(104, 31)
        Me.grbw9L.TabIndex = 149
        Me.grbw9L.Text = "骨髓感染"
        Me.grbw9L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw8L
        '
        Me.grbw8L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw8L.Location = New System.Drawing.Point(6, 112)
        Me.grbw8L.Name = "grbw8L"
        Me.grbw8L.Size = New System.Drawing.Size(104, 31)
        Me.grbw8L.TabIndex = 148
        Me.grbw8L.Text = "胃肠道感染"
        Me.grbw8L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw6a
        '
        Me.grbw6a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw6a.Location = New System.Drawing.Point(120, 34)
        Me.grbw6a.Name = "grbw6a"
        Me.grbw6a.ReadOnly = True
        Me.grbw6a.Size = New System.Drawing.Size(50, 21)
        Me.grbw6a.TabIndex = 130
        Me.grbw6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw6b
        '
        Me.grbw6b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw6b.Location = New System.Drawing.Point(189, 34)
        Me.grbw6b.Name = "grbw6b"
        Me.grbw6b.ReadOnly = True
        Me.grbw6b.Size = New System.Drawing.Size(50, 21)
        Me.grbw6b.TabIndex = 132
        Me.grbw6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw10a
        '
        Me.grbw10a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw10a.Location = New System.Drawing.Point(120, 198)
        Me.grbw10a.Name = "grbw10a"
        Me.grbw10a.ReadOnly = True
        Me.grbw10a.Size = New System.Drawing.Size(50, 21)
        Me.grbw10a.TabIndex = 144
        Me.grbw10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw10b
        '
        Me.grbw10b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw10b.Location = New System.Drawing.Point(189, 198)
        Me.grbw10b.Name = "grbw10b"
        Me.grbw10b.ReadOnly = True
        Me.grbw10b.Size = New System.Drawing.Size(50, 21)
        Me.grbw10b.TabIndex = 142
        Me.grbw10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw7b
        '
        Me.grbw7b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw7b.Location = New System.Drawing.Point(189, 75)
        Me.grbw7b.Name = "grbw7b"
        Me.grbw7b.ReadOnly = True
        Me.grbw7b.Size = New System.Drawing.Size(50, 21)
        Me.grbw7b.TabIndex = 135
        Me.grbw7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw7a
        '
        Me.grbw7a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw7a.Location = New System.Drawing.Point(120, 75)
        Me.grbw7a.Name = "grbw7a"
        Me.grbw7a.ReadOnly = True
        Me.grbw7a.Size = New System.Drawing.Size(50, 21)
        Me.grbw7a.TabIndex = 133
        Me.grbw7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw8a
        '
        Me.grbw8a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw8a.Location = New System.Drawing.Point(120, 116)
        Me.grbw8a.Name = "grbw8a"
        Me.grbw8a.ReadOnly = True
        Me.grbw8a.Size = New System.Drawing.Size(50, 21)
        Me.grbw8a.TabIndex = 138
        Me.grbw8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw9a
        '
        Me.grbw9a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw9a.Location = New System.Drawing.Point(120, 157)
        Me.grbw9a.Name = "grbw9a"
        Me.grbw9a.ReadOnly = True
        Me.grbw9a.Size = New System.Drawing.Size(50, 21)
        Me.grbw9a.TabIndex = 141
        Me.grbw9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw8b
        '
        Me.grbw8b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw8b.Location = New System.Drawing.Point(189, 116)
        Me.grbw8b.Name = "grbw8b"
        Me.grbw8b.ReadOnly = True
        Me.grbw8b.Size = New System.Drawing.Size(50, 21)
        Me.grbw8b.TabIndex = 136
        Me.grbw8b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw9b
        '
        Me.grbw9b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw9b.Location = New System.Drawing.Point(189, 157)
        Me.grbw9b.Name = "grbw9b"
        Me.grbw9b.ReadOnly = True
        Me.grbw9b.Size = New System.Drawing.Size(50, 21)
        Me.grbw9b.TabIndex = 139
        Me.grbw9b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw7L
        '
        Me.grbw7L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw7L.Location = New System.Drawing.Point(6, 71)
        Me.grbw7L.Name = "grbw7L"
        Me.grbw7L.Size = New System.Drawing.Size(104, 31)
        Me.grbw7L.TabIndex = 146
        Me.grbw7L.Text = "胆道感染"
        Me.grbw7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw6L
        '
        Me.grbw6L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw6L.Location = New System.Drawing.Point(6, 30)
        Me.grbw6L.Name = "grbw6L"
        Me.grbw6L.Size = New System.Drawing.Size(104, 31)
        Me.grbw6L.TabIndex = 143
        Me.grbw6L.Text = "中枢神经系统感染"
        Me.grbw6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label116.Location = New System.Drawing.Point(177, -6)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(79, 33)
        Me.Label116.TabIndex = 111
        Me.Label116.Text = "率%"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label117.Location = New System.Drawing.Point(107, -6)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(79, 33)
        Me.Label117.TabIndex = 109
        Me.Label117.Text = "人数"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.grbw3L)
        Me.GroupBox9.Controls.Add(Me.grbw4L)
        Me.GroupBox9.Controls.Add(Me.grbw5L)
        Me.GroupBox9.Controls.Add(Me.grbw1L)
        Me.GroupBox9.Controls.Add(Me.grbw1b)
        Me.GroupBox9.Controls.Add(Me.grbw1a)
        Me.GroupBox9.Controls.Add(Me.grbw2a)
        Me.GroupBox9.Controls.Add(Me.grbw2b)
        Me.GroupBox9.Controls.Add(Me.grbw3b)
        Me.GroupBox9.Controls.Add(Me.grbw3a)
        Me.GroupBox9.Controls.Add(Me.grbw4a)
        Me.GroupBox9.Controls.Add(Me.grbw5a)
        Me.GroupBox9.Controls.Add(Me.grbw4b)
        Me.GroupBox9.Controls.Add(Me.grbw5b)
        Me.GroupBox9.Controls.Add(Me.Label103)
        Me.GroupBox9.Controls.Add(Me.Label104)
        Me.GroupBox9.Controls.Add(Me.grbw2L)
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(261, 231)
        Me.GroupBox9.TabIndex = 162
        Me.GroupBox9.TabStop = False
        '
        'grbw3L
        '
        Me.grbw3L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw3L.Location = New System.Drawing.Point(6, 112)
        Me.grbw3L.Name = "grbw3L"
        Me.grbw3L.Size = New System.Drawing.Size(104, 31)
        Me.grbw3L.TabIndex = 131
        Me.grbw3L.Text = "CRBSI血流感染"
        Me.grbw3L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw4L
        '
        Me.grbw4L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw4L.Location = New System.Drawing.Point(6, 153)
        Me.grbw4L.Name = "grbw4L"
        Me.grbw4L.Size = New System.Drawing.Size(104, 31)
        Me.grbw4L.TabIndex = 137
        Me.grbw4L.Text = "非CRBSI血流感染"
        Me.grbw4L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw5L
        '
        Me.grbw5L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw5L.Location = New System.Drawing.Point(6, 194)
        Me.grbw5L.Name = "grbw5L"
        Me.grbw5L.Size = New System.Drawing.Size(104, 31)
        Me.grbw5L.TabIndex = 140
        Me.grbw5L.Text = "泌尿系感染"
        Me.grbw5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw1L
        '
        Me.grbw1L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw1L.Location = New System.Drawing.Point(6, 30)
        Me.grbw1L.Name = "grbw1L"
        Me.grbw1L.Size = New System.Drawing.Size(104, 31)
        Me.grbw1L.TabIndex = 124
        Me.grbw1L.Text = "肺部感染"
        Me.grbw1L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw1b
        '
        Me.grbw1b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw1b.Location = New System.Drawing.Point(189, 34)
        Me.grbw1b.Name = "grbw1b"
        Me.grbw1b.ReadOnly = True
        Me.grbw1b.Size = New System.Drawing.Size(50, 21)
        Me.grbw1b.TabIndex = 122
        Me.grbw1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw1a
        '
        Me.grbw1a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw1a.Location = New System.Drawing.Point(120, 34)
        Me.grbw1a.Name = "grbw1a"
        Me.grbw1a.ReadOnly = True
        Me.grbw1a.Size = New System.Drawing.Size(50, 21)
        Me.grbw1a.TabIndex = 123
        Me.grbw1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw2a
        '
        Me.grbw2a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw2a.Location = New System.Drawing.Point(119, 75)
        Me.grbw2a.Name = "grbw2a"
        Me.grbw2a.ReadOnly = True
        Me.grbw2a.Size = New System.Drawing.Size(50, 21)
        Me.grbw2a.TabIndex = 107
        Me.grbw2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw2b
        '
        Me.grbw2b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw2b.Location = New System.Drawing.Point(189, 75)
        Me.grbw2b.Name = "grbw2b"
        Me.grbw2b.ReadOnly = True
        Me.grbw2b.Size = New System.Drawing.Size(50, 21)
        Me.grbw2b.TabIndex = 109
        Me.grbw2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw3b
        '
        Me.grbw3b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw3b.Location = New System.Drawing.Point(189, 116)
        Me.grbw3b.Name = "grbw3b"
        Me.grbw3b.ReadOnly = True
        Me.grbw3b.Size = New System.Drawing.Size(50, 21)
        Me.grbw3b.TabIndex = 113
        Me.grbw3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw3a
        '
        Me.grbw3a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw3a.Location = New System.Drawing.Point(119, 116)
        Me.grbw3a.Name = "grbw3a"
        Me.grbw3a.ReadOnly = True
        Me.grbw3a.Size = New System.Drawing.Size(50, 21)
        Me.grbw3a.TabIndex = 111
        Me.grbw3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw4a
        '
        Me.grbw4a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw4a.Location = New System.Drawing.Point(119, 157)
        Me.grbw4a.Name = "grbw4a"
        Me.grbw4a.ReadOnly = True
        Me.grbw4a.Size = New System.Drawing.Size(50, 21)
        Me.grbw4a.TabIndex = 117
        Me.grbw4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw5a
        '
        Me.grbw5a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw5a.Location = New System.Drawing.Point(119, 198)
        Me.grbw5a.Name = "grbw5a"
        Me.grbw5a.ReadOnly = True
        Me.grbw5a.Size = New System.Drawing.Size(50, 21)
        Me.grbw5a.TabIndex = 121
        Me.grbw5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw4b
        '
        Me.grbw4b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw4b.Location = New System.Drawing.Point(189, 157)
        Me.grbw4b.Name = "grbw4b"
        Me.grbw4b.ReadOnly = True
        Me.grbw4b.Size = New System.Drawing.Size(50, 21)
        Me.grbw4b.TabIndex = 115
        Me.grbw4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbw5b
        '
        Me.grbw5b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw5b.Location = New System.Drawing.Point(189, 198)
        Me.grbw5b.Name = "grbw5b"
        Me.grbw5b.ReadOnly = True
        Me.grbw5b.Size = New System.Drawing.Size(50, 21)
        Me.grbw5b.TabIndex = 119
        Me.grbw5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label103.Location = New System.Drawing.Point(177, -6)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(79, 33)
        Me.Label103.TabIndex = 111
        Me.Label103.Text = "率%"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label104.Location = New System.Drawing.Point(107, -6)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(79, 33)
        Me.Label104.TabIndex = 109
        Me.Label104.Text = "人数"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbw2L
        '
        Me.grbw2L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grbw2L.Location = New System.Drawing.Point(6, 71)
        Me.grbw2L.Name = "grbw2L"
        Me.grbw2L.Size = New System.Drawing.Size(104, 31)
        Me.grbw2L.TabIndex = 108
        Me.grbw2L.Text = "腹腔感染"
        Me.grbw2L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox11)
        Me.TabPage10.Controls.Add(Me.GroupBox12)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(837, 240)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "致病菌"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label92)
        Me.GroupBox11.Controls.Add(Me.Label91)
        Me.GroupBox11.Controls.Add(Me.zbj3L)
        Me.GroupBox11.Controls.Add(Me.zbj4L)
        Me.GroupBox11.Controls.Add(Me.zbj5L)
        Me.GroupBox11.Controls.Add(Me.zbj1L)
        Me.GroupBox11.Controls.Add(Me.zbj1b)
        Me.GroupBox11.Controls.Add(Me.zbj1a)
        Me.GroupBox11.Controls.Add(Me.zbj2a)
        Me.GroupBox11.Controls.Add(Me.zbj2b)
        Me.GroupBox11.Controls.Add(Me.zbj3b)
        Me.GroupBox11.Controls.Add(Me.zbj3a)
        Me.GroupBox11.Controls.Add(Me.zbj4a)
        Me.GroupBox11.Controls.Add(Me.zbj5a)
        Me.GroupBox11.Controls.Add(Me.zbj4b)
        Me.GroupBox11.Controls.Add(Me.zbj5b)
        Me.GroupBox11.Controls.Add(Me.zbj2L)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox11.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(294, 231)
        Me.GroupBox11.TabIndex = 163
        Me.GroupBox11.TabStop = False
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label92.Location = New System.Drawing.Point(206, -6)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(79, 33)
        Me.Label92.TabIndex = 111
        Me.Label92.Text = "率%"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label91.Location = New System.Drawing.Point(136, -6)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(79, 33)
        Me.Label91.TabIndex = 109
        Me.Label91.Text = "例次"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj3L
        '
        Me.zbj3L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj3L.Location = New System.Drawing.Point(6, 112)
        Me.zbj3L.Name = "zbj3L"
        Me.zbj3L.Size = New System.Drawing.Size(104, 31)
        Me.zbj3L.TabIndex = 131
        Me.zbj3L.Text = "大肠埃希菌"
        Me.zbj3L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj4L
        '
        Me.zbj4L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj4L.Location = New System.Drawing.Point(6, 153)
        Me.zbj4L.Name = "zbj4L"
        Me.zbj4L.Size = New System.Drawing.Size(104, 31)
        Me.zbj4L.TabIndex = 137
        Me.zbj4L.Text = "肺炎克雷伯菌"
        Me.zbj4L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj5L
        '
        Me.zbj5L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj5L.Location = New System.Drawing.Point(6, 194)
        Me.zbj5L.Name = "zbj5L"
        Me.zbj5L.Size = New System.Drawing.Size(114, 31)
        Me.zbj5L.TabIndex = 140
        Me.zbj5L.Text = "嗜麦芽窄食假单胞菌"
        Me.zbj5L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj1L
        '
        Me.zbj1L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj1L.Location = New System.Drawing.Point(6, 30)
        Me.zbj1L.Name = "zbj1L"
        Me.zbj1L.Size = New System.Drawing.Size(104, 31)
        Me.zbj1L.TabIndex = 124
        Me.zbj1L.Text = "鲍曼不动杆菌"
        Me.zbj1L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj1b
        '
        Me.zbj1b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj1b.Location = New System.Drawing.Point(218, 34)
        Me.zbj1b.Name = "zbj1b"
        Me.zbj1b.ReadOnly = True
        Me.zbj1b.Size = New System.Drawing.Size(50, 21)
        Me.zbj1b.TabIndex = 122
        Me.zbj1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj1a
        '
        Me.zbj1a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj1a.Location = New System.Drawing.Point(149, 34)
        Me.zbj1a.Name = "zbj1a"
        Me.zbj1a.ReadOnly = True
        Me.zbj1a.Size = New System.Drawing.Size(50, 21)
        Me.zbj1a.TabIndex = 123
        Me.zbj1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj2a
        '
        Me.zbj2a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj2a.Location = New System.Drawing.Point(148, 75)
        Me.zbj2a.Name = "zbj2a"
        Me.zbj2a.ReadOnly = True
        Me.zbj2a.Size = New System.Drawing.Size(50, 21)
        Me.zbj2a.TabIndex = 107
        Me.zbj2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj2b
        '
        Me.zbj2b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj2b.Location = New System.Drawing.Point(218, 75)
        Me.zbj2b.Name = "zbj2b"
        Me.zbj2b.ReadOnly = True
        Me.zbj2b.Size = New System.Drawing.Size(50, 21)
        Me.zbj2b.TabIndex = 109
        Me.zbj2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj3b
        '
        Me.zbj3b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj3b.Location = New System.Drawing.Point(218, 116)
        Me.zbj3b.Name = "zbj3b"
        Me.zbj3b.ReadOnly = True
        Me.zbj3b.Size = New System.Drawing.Size(50, 21)
        Me.zbj3b.TabIndex = 113
        Me.zbj3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj3a
        '
        Me.zbj3a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj3a.Location = New System.Drawing.Point(148, 116)
        Me.zbj3a.Name = "zbj3a"
        Me.zbj3a.ReadOnly = True
        Me.zbj3a.Size = New System.Drawing.Size(50, 21)
        Me.zbj3a.TabIndex = 111
        Me.zbj3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj4a
        '
        Me.zbj4a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj4a.Location = New System.Drawing.Point(148, 157)
        Me.zbj4a.Name = "zbj4a"
        Me.zbj4a.ReadOnly = True
        Me.zbj4a.Size = New System.Drawing.Size(50, 21)
        Me.zbj4a.TabIndex = 117
        Me.zbj4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj5a
        '
        Me.zbj5a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj5a.Location = New System.Drawing.Point(148, 198)
        Me.zbj5a.Name = "zbj5a"
        Me.zbj5a.ReadOnly = True
        Me.zbj5a.Size = New System.Drawing.Size(50, 21)
        Me.zbj5a.TabIndex = 121
        Me.zbj5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj4b
        '
        Me.zbj4b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj4b.Location = New System.Drawing.Point(218, 157)
        Me.zbj4b.Name = "zbj4b"
        Me.zbj4b.ReadOnly = True
        Me.zbj4b.Size = New System.Drawing.Size(50, 21)
        Me.zbj4b.TabIndex = 115
        Me.zbj4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj5b
        '
        Me.zbj5b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj5b.Location = New System.Drawing.Point(218, 198)
        Me.zbj5b.Name = "zbj5b"
        Me.zbj5b.ReadOnly = True
        Me.zbj5b.Size = New System.Drawing.Size(50, 21)
        Me.zbj5b.TabIndex = 119
        Me.zbj5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj2L
        '
        Me.zbj2L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj2L.Location = New System.Drawing.Point(6, 71)
        Me.zbj2L.Name = "zbj2L"
        Me.zbj2L.Size = New System.Drawing.Size(104, 31)
        Me.zbj2L.TabIndex = 108
        Me.zbj2L.Text = "铜绿假单胞菌"
        Me.zbj2L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label97)
        Me.GroupBox12.Controls.Add(Me.Label98)
        Me.GroupBox12.Controls.Add(Me.zbj10L)
        Me.GroupBox12.Controls.Add(Me.zbj9L)
        Me.GroupBox12.Controls.Add(Me.zbj8L)
        Me.GroupBox12.Controls.Add(Me.zbj6a)
        Me.GroupBox12.Controls.Add(Me.zbj6b)
        Me.GroupBox12.Controls.Add(Me.zbj10a)
        Me.GroupBox12.Controls.Add(Me.zbj10b)
        Me.GroupBox12.Controls.Add(Me.zbj7b)
        Me.GroupBox12.Controls.Add(Me.zbj7a)
        Me.GroupBox12.Controls.Add(Me.zbj8a)
        Me.GroupBox12.Controls.Add(Me.zbj9a)
        Me.GroupBox12.Controls.Add(Me.zbj8b)
        Me.GroupBox12.Controls.Add(Me.zbj9b)
        Me.GroupBox12.Controls.Add(Me.zbj7L)
        Me.GroupBox12.Controls.Add(Me.zbj6L)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox12.Location = New System.Drawing.Point(311, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(294, 231)
        Me.GroupBox12.TabIndex = 164
        Me.GroupBox12.TabStop = False
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label97.Location = New System.Drawing.Point(206, -6)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(79, 33)
        Me.Label97.TabIndex = 111
        Me.Label97.Text = "率%"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label98.Location = New System.Drawing.Point(136, -6)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(79, 33)
        Me.Label98.TabIndex = 109
        Me.Label98.Text = "例次"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj10L
        '
        Me.zbj10L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj10L.Location = New System.Drawing.Point(6, 194)
        Me.zbj10L.Name = "zbj10L"
        Me.zbj10L.Size = New System.Drawing.Size(104, 31)
        Me.zbj10L.TabIndex = 150
        Me.zbj10L.Text = "其他致病菌"
        Me.zbj10L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj9L
        '
        Me.zbj9L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj9L.Location = New System.Drawing.Point(6, 153)
        Me.zbj9L.Name = "zbj9L"
        Me.zbj9L.Size = New System.Drawing.Size(104, 31)
        Me.zbj9L.TabIndex = 149
        Me.zbj9L.Text = "念珠菌"
        Me.zbj9L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj8L
        '
        Me.zbj8L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj8L.Location = New System.Drawing.Point(6, 112)
        Me.zbj8L.Name = "zbj8L"
        Me.zbj8L.Size = New System.Drawing.Size(104, 31)
        Me.zbj8L.TabIndex = 148
        Me.zbj8L.Text = "粪肠球菌"
        Me.zbj8L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj6a
        '
        Me.zbj6a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj6a.Location = New System.Drawing.Point(149, 34)
        Me.zbj6a.Name = "zbj6a"
        Me.zbj6a.ReadOnly = True
        Me.zbj6a.Size = New System.Drawing.Size(50, 21)
        Me.zbj6a.TabIndex = 130
        Me.zbj6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj6b
        '
        Me.zbj6b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj6b.Location = New System.Drawing.Point(218, 34)
        Me.zbj6b.Name = "zbj6b"
        Me.zbj6b.ReadOnly = True
        Me.zbj6b.Size = New System.Drawing.Size(50, 21)
        Me.zbj6b.TabIndex = 132
        Me.zbj6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj10a
        '
        Me.zbj10a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj10a.Location = New System.Drawing.Point(149, 198)
        Me.zbj10a.Name = "zbj10a"
        Me.zbj10a.ReadOnly = True
        Me.zbj10a.Size = New System.Drawing.Size(50, 21)
        Me.zbj10a.TabIndex = 144
        Me.zbj10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj10b
        '
        Me.zbj10b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj10b.Location = New System.Drawing.Point(218, 198)
        Me.zbj10b.Name = "zbj10b"
        Me.zbj10b.ReadOnly = True
        Me.zbj10b.Size = New System.Drawing.Size(50, 21)
        Me.zbj10b.TabIndex = 142
        Me.zbj10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj7b
        '
        Me.zbj7b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj7b.Location = New System.Drawing.Point(218, 75)
        Me.zbj7b.Name = "zbj7b"
        Me.zbj7b.ReadOnly = True
        Me.zbj7b.Size = New System.Drawing.Size(50, 21)
        Me.zbj7b.TabIndex = 135
        Me.zbj7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj7a
        '
        Me.zbj7a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj7a.Location = New System.Drawing.Point(149, 75)
        Me.zbj7a.Name = "zbj7a"
        Me.zbj7a.ReadOnly = True
        Me.zbj7a.Size = New System.Drawing.Size(50, 21)
        Me.zbj7a.TabIndex = 133
        Me.zbj7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj8a
        '
        Me.zbj8a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj8a.Location = New System.Drawing.Point(149, 116)
        Me.zbj8a.Name = "zbj8a"
        Me.zbj8a.ReadOnly = True
        Me.zbj8a.Size = New System.Drawing.Size(50, 21)
        Me.zbj8a.TabIndex = 138
        Me.zbj8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj9a
        '
        Me.zbj9a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj9a.Location = New System.Drawing.Point(149, 157)
        Me.zbj9a.Name = "zbj9a"
        Me.zbj9a.ReadOnly = True
        Me.zbj9a.Size = New System.Drawing.Size(50, 21)
        Me.zbj9a.TabIndex = 141
        Me.zbj9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj8b
        '
        Me.zbj8b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj8b.Location = New System.Drawing.Point(218, 116)
        Me.zbj8b.Name = "zbj8b"
        Me.zbj8b.ReadOnly = True
        Me.zbj8b.Size = New System.Drawing.Size(50, 21)
        Me.zbj8b.TabIndex = 136
        Me.zbj8b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj9b
        '
        Me.zbj9b.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj9b.Location = New System.Drawing.Point(218, 157)
        Me.zbj9b.Name = "zbj9b"
        Me.zbj9b.ReadOnly = True
        Me.zbj9b.Size = New System.Drawing.Size(50, 21)
        Me.zbj9b.TabIndex = 139
        Me.zbj9b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zbj7L
        '
        Me.zbj7L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj7L.Location = New System.Drawing.Point(6, 71)
        Me.zbj7L.Name = "zbj7L"
        Me.zbj7L.Size = New System.Drawing.Size(104, 31)
        Me.zbj7L.TabIndex = 146
        Me.zbj7L.Text = "屎肠球菌"
        Me.zbj7L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zbj6L
        '
        Me.zbj6L.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.zbj6L.Location = New System.Drawing.Point(6, 30)
        Me.zbj6L.Name = "zbj6L"
        Me.zbj6L.Size = New System.Drawing.Size(104, 31)
        Me.zbj6L.TabIndex = 143
        Me.zbj6L.Text = "MRSA"
        Me.zbj6L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label76.Location = New System.Drawing.Point(365, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(99, 31)
        Me.Label76.TabIndex = 124
        Me.Label76.Text = "耐药"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label75.Location = New System.Drawing.Point(197, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(98, 31)
        Me.Label75.TabIndex = 121
        Me.Label75.Text = "院感"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(10, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(84, 31)
        Me.Label74.TabIndex = 118
        Me.Label74.Text = "感染患者"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(857, 326)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "抗菌药/DVT/其它"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.TextBox16)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.TextBox17)
        Me.GroupBox4.Controls.Add(Me.TextBox12)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.TextBox11)
        Me.GroupBox4.Controls.Add(Me.ComboBox5)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox15)
        Me.GroupBox4.Controls.Add(Me.TextBox14)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.TextBox13)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 276)
        Me.GroupBox4.TabIndex = 133
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "抗菌药/DVT"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(202, -9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 33)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "率%"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(138, -9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 33)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "人数"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox16.Location = New System.Drawing.Point(132, 198)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(50, 21)
        Me.TextBox16.TabIndex = 50
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(13, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 31)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "抗菌药物使用"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox17.Location = New System.Drawing.Point(195, 198)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(50, 21)
        Me.TextBox17.TabIndex = 49
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox12.Location = New System.Drawing.Point(194, 34)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(50, 21)
        Me.TextBox12.TabIndex = 39
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(17, 194)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 31)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "DVT预防"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(20, 153)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 31)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "DVT预防措施"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox11.Location = New System.Drawing.Point(132, 34)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(50, 21)
        Me.TextBox11.TabIndex = 37
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(158, 158)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(85, 20)
        Me.ComboBox5.TabIndex = 53
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(27, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 31)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "病原送检"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(132, 161)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 55
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox15.Location = New System.Drawing.Point(194, 116)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(50, 21)
        Me.TextBox15.TabIndex = 45
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox14.Location = New System.Drawing.Point(132, 116)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(50, 21)
        Me.TextBox14.TabIndex = 46
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(8, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 31)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "抗菌药物使用强度"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox13.Location = New System.Drawing.Point(132, 75)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(50, 21)
        Me.TextBox13.TabIndex = 41
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.TextBox25)
        Me.GroupBox3.Controls.Add(Me.TextBox24)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.TextBox27)
        Me.GroupBox3.Controls.Add(Me.TextBox26)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.TextBox29)
        Me.GroupBox3.Controls.Add(Me.TextBox28)
        Me.GroupBox3.Controls.Add(Me.TextBox31)
        Me.GroupBox3.Controls.Add(Me.TextBox30)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.TextBox33)
        Me.GroupBox3.Controls.Add(Me.TextBox32)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.TextBox34)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.TextBox35)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(272, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 276)
        Me.GroupBox3.TabIndex = 132
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "其它"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(185, -9)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 33)
        Me.Label46.TabIndex = 113
        Me.Label46.Text = "率%"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(121, -9)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 33)
        Me.Label47.TabIndex = 112
        Me.Label47.Text = "人数"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox25.Location = New System.Drawing.Point(177, 34)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(50, 21)
        Me.TextBox25.TabIndex = 68
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox24.Location = New System.Drawing.Point(115, 34)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(50, 21)
        Me.TextBox24.TabIndex = 69
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(12, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 31)
        Me.Label26.TabIndex = 70
        Me.Label26.Text = "人工气道"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox27.Location = New System.Drawing.Point(177, 75)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(50, 21)
        Me.TextBox27.TabIndex = 72
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox26.Location = New System.Drawing.Point(115, 75)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(50, 21)
        Me.TextBox26.TabIndex = 73
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(12, 71)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 31)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "气道插管拔管"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(12, 112)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 31)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "非计划拔管"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox29.Location = New System.Drawing.Point(177, 116)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(50, 21)
        Me.TextBox29.TabIndex = 76
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox28.Location = New System.Drawing.Point(115, 116)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(50, 21)
        Me.TextBox28.TabIndex = 77
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox31.Location = New System.Drawing.Point(177, 157)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(50, 21)
        Me.TextBox31.TabIndex = 80
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox30.Location = New System.Drawing.Point(115, 157)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(50, 21)
        Me.TextBox30.TabIndex = 81
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(12, 153)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 31)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "48h再插管"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox33.Location = New System.Drawing.Point(177, 198)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(50, 21)
        Me.TextBox33.TabIndex = 84
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox32.Location = New System.Drawing.Point(115, 198)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(50, 21)
        Me.TextBox32.TabIndex = 85
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(12, 194)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 31)
        Me.Label34.TabIndex = 86
        Me.Label34.Text = "非计划转入"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox34.Location = New System.Drawing.Point(115, 239)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(50, 21)
        Me.TextBox34.TabIndex = 89
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(12, 235)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 31)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "48h重返"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox35.Location = New System.Drawing.Point(177, 239)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(50, 21)
        Me.TextBox35.TabIndex = 88
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.grxxk1)
        Me.TabPage3.Controls.Add(Me.grxxk0)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.TabControl1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(857, 326)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "感染性休克"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(18, 14)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(43, 24)
        Me.Label60.TabIndex = 160
        Me.Label60.Text = "总计"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grxxk1
        '
        Me.grxxk1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grxxk1.Location = New System.Drawing.Point(217, 16)
        Me.grxxk1.Name = "grxxk1"
        Me.grxxk1.ReadOnly = True
        Me.grxxk1.Size = New System.Drawing.Size(50, 21)
        Me.grxxk1.TabIndex = 158
        Me.grxxk1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grxxk0
        '
        Me.grxxk0.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.grxxk0.Location = New System.Drawing.Point(114, 16)
        Me.grxxk0.Name = "grxxk0"
        Me.grxxk0.ReadOnly = True
        Me.grxxk0.Size = New System.Drawing.Size(50, 21)
        Me.grxxk0.TabIndex = 159
        Me.grxxk0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(169, 14)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(43, 24)
        Me.Label61.TabIndex = 157
        Me.Label61.Text = "率%"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label62.Location = New System.Drawing.Point(66, 14)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(43, 24)
        Me.Label62.TabIndex = 156
        Me.Label62.Text = "人数"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(827, 273)
        Me.TabControl1.TabIndex = 110
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(819, 247)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bundle数据"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Controls.Add(Me.Bundle6)
        Me.GroupBox7.Controls.Add(Me.Bundle16)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.Bundle7)
        Me.GroupBox7.Controls.Add(Me.Bundle17)
        Me.GroupBox7.Controls.Add(Me.Bundle18)
        Me.GroupBox7.Controls.Add(Me.Bundle8)
        Me.GroupBox7.Controls.Add(Me.Bundle9)
        Me.GroupBox7.Controls.Add(Me.Bundle19)
        Me.GroupBox7.Controls.Add(Me.Label67)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox7.Location = New System.Drawing.Point(332, 14)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(481, 233)
        Me.GroupBox7.TabIndex = 137
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "6hBundle统计"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label68.Location = New System.Drawing.Point(401, -9)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(79, 33)
        Me.Label68.TabIndex = 111
        Me.Label68.Text = "完成率%"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label69.Location = New System.Drawing.Point(327, -9)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(79, 33)
        Me.Label69.TabIndex = 109
        Me.Label69.Text = "人数"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bundle6
        '
        Me.Bundle6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle6.Location = New System.Drawing.Point(341, 34)
        Me.Bundle6.Name = "Bundle6"
        Me.Bundle6.ReadOnly = True
        Me.Bundle6.Size = New System.Drawing.Size(50, 21)
        Me.Bundle6.TabIndex = 129
        Me.Bundle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle16
        '
        Me.Bundle16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle16.Location = New System.Drawing.Point(415, 34)
        Me.Bundle16.Name = "Bundle16"
        Me.Bundle16.ReadOnly = True
        Me.Bundle16.Size = New System.Drawing.Size(50, 21)
        Me.Bundle16.TabIndex = 128
        Me.Bundle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(6, 30)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(155, 31)
        Me.Label66.TabIndex = 130
        Me.Label66.Text = "全部完成"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bundle7
        '
        Me.Bundle7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle7.Location = New System.Drawing.Point(341, 75)
        Me.Bundle7.Name = "Bundle7"
        Me.Bundle7.ReadOnly = True
        Me.Bundle7.Size = New System.Drawing.Size(50, 21)
        Me.Bundle7.TabIndex = 107
        Me.Bundle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle17
        '
        Me.Bundle17.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle17.Location = New System.Drawing.Point(415, 75)
        Me.Bundle17.Name = "Bundle17"
        Me.Bundle17.ReadOnly = True
        Me.Bundle17.Size = New System.Drawing.Size(50, 21)
        Me.Bundle17.TabIndex = 109
        Me.Bundle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle18
        '
        Me.Bundle18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle18.Location = New System.Drawing.Point(415, 116)
        Me.Bundle18.Name = "Bundle18"
        Me.Bundle18.ReadOnly = True
        Me.Bundle18.Size = New System.Drawing.Size(50, 21)
        Me.Bundle18.TabIndex = 113
        Me.Bundle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle8
        '
        Me.Bundle8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle8.Location = New System.Drawing.Point(341, 116)
        Me.Bundle8.Name = "Bundle8"
        Me.Bundle8.ReadOnly = True
        Me.Bundle8.Size = New System.Drawing.Size(50, 21)
        Me.Bundle8.TabIndex = 111
        Me.Bundle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle9
        '
        Me.Bundle9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle9.Location = New System.Drawing.Point(341, 157)
        Me.Bundle9.Name = "Bundle9"
        Me.Bundle9.ReadOnly = True
        Me.Bundle9.Size = New System.Drawing.Size(50, 21)
        Me.Bundle9.TabIndex = 117
        Me.Bundle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle19
        '
        Me.Bundle19.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle19.Location = New System.Drawing.Point(415, 157)
        Me.Bundle19.Name = "Bundle19"
        Me.Bundle19.ReadOnly = True
        Me.Bundle19.Size = New System.Drawing.Size(50, 21)
        Me.Bundle19.TabIndex = 115
        Me.Bundle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label67.Location = New System.Drawing.Point(6, 112)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(292, 31)
        Me.Label67.TabIndex = 113
        Me.Label67.Text = "给予液体复苏后血压≤65mmHg给予升压药物进行复苏"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label70.Location = New System.Drawing.Point(6, 71)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(254, 31)
        Me.Label70.TabIndex = 108
        Me.Label70.Text = "对于初始乳酸高于正常患者重复测量乳酸水平"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label71.Location = New System.Drawing.Point(6, 153)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(329, 31)
        Me.Label71.TabIndex = 116
        Me.Label71.Text = "乳酸≥4mmol/L容量复苏后仍持续低血压进行测量CVP和ScvO2"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Bundle11)
        Me.GroupBox6.Controls.Add(Me.Bundle1)
        Me.GroupBox6.Controls.Add(Me.Bundle2)
        Me.GroupBox6.Controls.Add(Me.Bundle12)
        Me.GroupBox6.Controls.Add(Me.Bundle13)
        Me.GroupBox6.Controls.Add(Me.Bundle3)
        Me.GroupBox6.Controls.Add(Me.Bundle4)
        Me.GroupBox6.Controls.Add(Me.Bundle5)
        Me.GroupBox6.Controls.Add(Me.Bundle14)
        Me.GroupBox6.Controls.Add(Me.Bundle15)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 14)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(320, 233)
        Me.GroupBox6.TabIndex = 136
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "3hBundle统计"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(237, -9)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(79, 33)
        Me.Label58.TabIndex = 111
        Me.Label58.Text = "完成率%"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(167, -9)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(79, 33)
        Me.Label59.TabIndex = 109
        Me.Label59.Text = "人数"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(12, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 31)
        Me.Label20.TabIndex = 124
        Me.Label20.Text = "全部完成"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bundle11
        '
        Me.Bundle11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle11.Location = New System.Drawing.Point(253, 34)
        Me.Bundle11.Name = "Bundle11"
        Me.Bundle11.ReadOnly = True
        Me.Bundle11.Size = New System.Drawing.Size(50, 21)
        Me.Bundle11.TabIndex = 122
        Me.Bundle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle1
        '
        Me.Bundle1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle1.Location = New System.Drawing.Point(180, 34)
        Me.Bundle1.Name = "Bundle1"
        Me.Bundle1.ReadOnly = True
        Me.Bundle1.Size = New System.Drawing.Size(50, 21)
        Me.Bundle1.TabIndex = 123
        Me.Bundle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle2
        '
        Me.Bundle2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle2.Location = New System.Drawing.Point(179, 75)
        Me.Bundle2.Name = "Bundle2"
        Me.Bundle2.ReadOnly = True
        Me.Bundle2.Size = New System.Drawing.Size(50, 21)
        Me.Bundle2.TabIndex = 107
        Me.Bundle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle12
        '
        Me.Bundle12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle12.Location = New System.Drawing.Point(253, 75)
        Me.Bundle12.Name = "Bundle12"
        Me.Bundle12.ReadOnly = True
        Me.Bundle12.Size = New System.Drawing.Size(50, 21)
        Me.Bundle12.TabIndex = 109
        Me.Bundle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle13
        '
        Me.Bundle13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle13.Location = New System.Drawing.Point(253, 116)
        Me.Bundle13.Name = "Bundle13"
        Me.Bundle13.ReadOnly = True
        Me.Bundle13.Size = New System.Drawing.Size(50, 21)
        Me.Bundle13.TabIndex = 113
        Me.Bundle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle3
        '
        Me.Bundle3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle3.Location = New System.Drawing.Point(179, 116)
        Me.Bundle3.Name = "Bundle3"
        Me.Bundle3.ReadOnly = True
        Me.Bundle3.Size = New System.Drawing.Size(50, 21)
        Me.Bundle3.TabIndex = 111
        Me.Bundle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle4
        '
        Me.Bundle4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle4.Location = New System.Drawing.Point(179, 157)
        Me.Bundle4.Name = "Bundle4"
        Me.Bundle4.ReadOnly = True
        Me.Bundle4.Size = New System.Drawing.Size(50, 21)
        Me.Bundle4.TabIndex = 117
        Me.Bundle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle5
        '
        Me.Bundle5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle5.Location = New System.Drawing.Point(179, 198)
        Me.Bundle5.Name = "Bundle5"
        Me.Bundle5.ReadOnly = True
        Me.Bundle5.Size = New System.Drawing.Size(50, 21)
        Me.Bundle5.TabIndex = 121
        Me.Bundle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle14
        '
        Me.Bundle14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle14.Location = New System.Drawing.Point(253, 157)
        Me.Bundle14.Name = "Bundle14"
        Me.Bundle14.ReadOnly = True
        Me.Bundle14.Size = New System.Drawing.Size(50, 21)
        Me.Bundle14.TabIndex = 115
        Me.Bundle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bundle15
        '
        Me.Bundle15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Bundle15.Location = New System.Drawing.Point(253, 198)
        Me.Bundle15.Name = "Bundle15"
        Me.Bundle15.ReadOnly = True
        Me.Bundle15.Size = New System.Drawing.Size(50, 21)
        Me.Bundle15.TabIndex = 119
        Me.Bundle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(12, 112)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(183, 31)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "应用抗菌药物前留取血培养"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label63.Location = New System.Drawing.Point(12, 71)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(183, 31)
        Me.Label63.TabIndex = 108
        Me.Label63.Text = "测定乳酸浓度"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label64.Location = New System.Drawing.Point(12, 153)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(183, 31)
        Me.Label64.TabIndex = 116
        Me.Label64.Text = "给予以广谱抗菌药物"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label65.Location = New System.Drawing.Point(12, 194)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(183, 31)
        Me.Label65.TabIndex = 120
        Me.Label65.Text = "给予30ml/kg晶体液进行复苏"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(819, 247)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "人群分布"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.rqfb15)
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.rqfb14)
        Me.GroupBox10.Controls.Add(Me.Label50)
        Me.GroupBox10.Controls.Add(Me.rqfb11)
        Me.GroupBox10.Controls.Add(Me.rqfb5)
        Me.GroupBox10.Controls.Add(Me.rqfb1)
        Me.GroupBox10.Controls.Add(Me.rqfb2)
        Me.GroupBox10.Controls.Add(Me.rqfb4)
        Me.GroupBox10.Controls.Add(Me.rqfb12)
        Me.GroupBox10.Controls.Add(Me.rqfb13)
        Me.GroupBox10.Controls.Add(Me.rqfb3)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(260, 224)
        Me.GroupBox10.TabIndex = 156
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "人群分布"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(202, -9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 33)
        Me.Label19.TabIndex = 115
        Me.Label19.Text = "率%"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(138, -9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 33)
        Me.Label22.TabIndex = 114
        Me.Label22.Text = "人数"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rqfb15
        '
        Me.rqfb15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb15.Location = New System.Drawing.Point(197, 188)
        Me.rqfb15.Name = "rqfb15"
        Me.rqfb15.ReadOnly = True
        Me.rqfb15.Size = New System.Drawing.Size(50, 21)
        Me.rqfb15.TabIndex = 119
        Me.rqfb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(19, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 31)
        Me.Label33.TabIndex = 131
        Me.Label33.Text = "年龄<18岁"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(19, 61)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 31)
        Me.Label52.TabIndex = 108
        Me.Label52.Text = "女"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(19, 143)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(104, 31)
        Me.Label37.TabIndex = 137
        Me.Label37.Text = "18≤年龄＜31岁"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(19, 184)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 31)
        Me.Label48.TabIndex = 140
        Me.Label48.Text = "31≤年龄＜41岁"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rqfb14
        '
        Me.rqfb14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb14.Location = New System.Drawing.Point(197, 147)
        Me.rqfb14.Name = "rqfb14"
        Me.rqfb14.ReadOnly = True
        Me.rqfb14.Size = New System.Drawing.Size(50, 21)
        Me.rqfb14.TabIndex = 115
        Me.rqfb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(19, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(104, 31)
        Me.Label50.TabIndex = 124
        Me.Label50.Text = "男"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rqfb11
        '
        Me.rqfb11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb11.Location = New System.Drawing.Point(197, 24)
        Me.rqfb11.Name = "rqfb11"
        Me.rqfb11.ReadOnly = True
        Me.rqfb11.Size = New System.Drawing.Size(50, 21)
        Me.rqfb11.TabIndex = 122
        Me.rqfb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb5
        '
        Me.rqfb5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb5.Location = New System.Drawing.Point(127, 188)
        Me.rqfb5.Name = "rqfb5"
        Me.rqfb5.ReadOnly = True
        Me.rqfb5.Size = New System.Drawing.Size(50, 21)
        Me.rqfb5.TabIndex = 121
        Me.rqfb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb1
        '
        Me.rqfb1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb1.Location = New System.Drawing.Point(127, 24)
        Me.rqfb1.Name = "rqfb1"
        Me.rqfb1.ReadOnly = True
        Me.rqfb1.Size = New System.Drawing.Size(50, 21)
        Me.rqfb1.TabIndex = 123
        Me.rqfb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb2
        '
        Me.rqfb2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb2.Location = New System.Drawing.Point(127, 65)
        Me.rqfb2.Name = "rqfb2"
        Me.rqfb2.ReadOnly = True
        Me.rqfb2.Size = New System.Drawing.Size(50, 21)
        Me.rqfb2.TabIndex = 107
        Me.rqfb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb4
        '
        Me.rqfb4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb4.Location = New System.Drawing.Point(127, 147)
        Me.rqfb4.Name = "rqfb4"
        Me.rqfb4.ReadOnly = True
        Me.rqfb4.Size = New System.Drawing.Size(50, 21)
        Me.rqfb4.TabIndex = 117
        Me.rqfb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb12
        '
        Me.rqfb12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb12.Location = New System.Drawing.Point(197, 65)
        Me.rqfb12.Name = "rqfb12"
        Me.rqfb12.ReadOnly = True
        Me.rqfb12.Size = New System.Drawing.Size(50, 21)
        Me.rqfb12.TabIndex = 109
        Me.rqfb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb13
        '
        Me.rqfb13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb13.Location = New System.Drawing.Point(197, 106)
        Me.rqfb13.Name = "rqfb13"
        Me.rqfb13.ReadOnly = True
        Me.rqfb13.Size = New System.Drawing.Size(50, 21)
        Me.rqfb13.TabIndex = 113
        Me.rqfb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb3
        '
        Me.rqfb3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb3.Location = New System.Drawing.Point(127, 106)
        Me.rqfb3.Name = "rqfb3"
        Me.rqfb3.ReadOnly = True
        Me.rqfb3.Size = New System.Drawing.Size(50, 21)
        Me.rqfb3.TabIndex = 111
        Me.rqfb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.rqfb20)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.rqfb19)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.rqfb18)
        Me.GroupBox8.Controls.Add(Me.rqfb6)
        Me.GroupBox8.Controls.Add(Me.rqfb9)
        Me.GroupBox8.Controls.Add(Me.rqfb16)
        Me.GroupBox8.Controls.Add(Me.rqfb8)
        Me.GroupBox8.Controls.Add(Me.rqfb10)
        Me.GroupBox8.Controls.Add(Me.rqfb7)
        Me.GroupBox8.Controls.Add(Me.rqfb17)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(272, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(260, 224)
        Me.GroupBox8.TabIndex = 155
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "人群分布"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(19, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 31)
        Me.Label35.TabIndex = 143
        Me.Label35.Text = "41≤年龄＜51岁"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rqfb20
        '
        Me.rqfb20.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb20.Location = New System.Drawing.Point(197, 188)
        Me.rqfb20.Name = "rqfb20"
        Me.rqfb20.ReadOnly = True
        Me.rqfb20.Size = New System.Drawing.Size(50, 21)
        Me.rqfb20.TabIndex = 142
        Me.rqfb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(19, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 31)
        Me.Label21.TabIndex = 150
        Me.Label21.Text = "年龄>80岁"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(19, 61)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 31)
        Me.Label31.TabIndex = 146
        Me.Label31.Text = "51≤年龄＜61岁"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(19, 143)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 31)
        Me.Label23.TabIndex = 149
        Me.Label23.Text = "71≤年龄≤80岁"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rqfb19
        '
        Me.rqfb19.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb19.Location = New System.Drawing.Point(197, 147)
        Me.rqfb19.Name = "rqfb19"
        Me.rqfb19.ReadOnly = True
        Me.rqfb19.Size = New System.Drawing.Size(50, 21)
        Me.rqfb19.TabIndex = 139
        Me.rqfb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(19, 102)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 31)
        Me.Label29.TabIndex = 148
        Me.Label29.Text = "61≤年龄＜71岁"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rqfb18
        '
        Me.rqfb18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb18.Location = New System.Drawing.Point(197, 106)
        Me.rqfb18.Name = "rqfb18"
        Me.rqfb18.ReadOnly = True
        Me.rqfb18.Size = New System.Drawing.Size(50, 21)
        Me.rqfb18.TabIndex = 136
        Me.rqfb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb6
        '
        Me.rqfb6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb6.Location = New System.Drawing.Point(127, 24)
        Me.rqfb6.Name = "rqfb6"
        Me.rqfb6.ReadOnly = True
        Me.rqfb6.Size = New System.Drawing.Size(50, 21)
        Me.rqfb6.TabIndex = 130
        Me.rqfb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb9
        '
        Me.rqfb9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb9.Location = New System.Drawing.Point(127, 147)
        Me.rqfb9.Name = "rqfb9"
        Me.rqfb9.ReadOnly = True
        Me.rqfb9.Size = New System.Drawing.Size(50, 21)
        Me.rqfb9.TabIndex = 141
        Me.rqfb9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb16
        '
        Me.rqfb16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb16.Location = New System.Drawing.Point(197, 24)
        Me.rqfb16.Name = "rqfb16"
        Me.rqfb16.ReadOnly = True
        Me.rqfb16.Size = New System.Drawing.Size(50, 21)
        Me.rqfb16.TabIndex = 132
        Me.rqfb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb8
        '
        Me.rqfb8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb8.Location = New System.Drawing.Point(127, 106)
        Me.rqfb8.Name = "rqfb8"
        Me.rqfb8.ReadOnly = True
        Me.rqfb8.Size = New System.Drawing.Size(50, 21)
        Me.rqfb8.TabIndex = 138
        Me.rqfb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb10
        '
        Me.rqfb10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb10.Location = New System.Drawing.Point(127, 188)
        Me.rqfb10.Name = "rqfb10"
        Me.rqfb10.ReadOnly = True
        Me.rqfb10.Size = New System.Drawing.Size(50, 21)
        Me.rqfb10.TabIndex = 144
        Me.rqfb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb7
        '
        Me.rqfb7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb7.Location = New System.Drawing.Point(127, 65)
        Me.rqfb7.Name = "rqfb7"
        Me.rqfb7.ReadOnly = True
        Me.rqfb7.Size = New System.Drawing.Size(50, 21)
        Me.rqfb7.TabIndex = 133
        Me.rqfb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rqfb17
        '
        Me.rqfb17.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.rqfb17.Location = New System.Drawing.Point(197, 65)
        Me.rqfb17.Name = "rqfb17"
        Me.rqfb17.ReadOnly = True
        Me.rqfb17.Size = New System.Drawing.Size(50, 21)
        Me.rqfb17.TabIndex = 135
        Me.rqfb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(202, -9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 33)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "率%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(138, -9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 33)
        Me.Label16.TabIndex = 114
        Me.Label16.Text = "人数"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(27, 63)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(865, 352)
        Me.TabControl2.TabIndex = 156
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RcyPtTB)
        Me.TabPage6.Controls.Add(Me.Label82)
        Me.TabPage6.Controls.Add(Me.RcyJzTB)
        Me.TabPage6.Controls.Add(Me.Label80)
        Me.TabPage6.Controls.Add(Me.RcyYwTB)
        Me.TabPage6.Controls.Add(Me.Label79)
        Me.TabPage6.Controls.Add(Me.YwyljgDGV)
        Me.TabPage6.Controls.Add(Me.cyksDGV)
        Me.TabPage6.Controls.Add(Me.ryksDGV)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(857, 326)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "入出科查询"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'cyksDGV
        '
        Me.cyksDGV.AllowUserToAddRows = False
        Me.cyksDGV.AllowUserToDeleteRows = False
        Me.cyksDGV.AllowUserToResizeColumns = False
        Me.cyksDGV.AllowUserToResizeRows = False
        Me.cyksDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.cyksDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.cyksDGV.Location = New System.Drawing.Point(283, 5)
        Me.cyksDGV.Name = "cyksDGV"
        Me.cyksDGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cyksDGV.RowTemplate.Height = 23
        Me.cyksDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.cyksDGV.Size = New System.Drawing.Size(269, 314)
        Me.cyksDGV.TabIndex = 158
        '
        'ryksDGV
        '
        Me.ryksDGV.AllowUserToAddRows = False
        Me.ryksDGV.AllowUserToDeleteRows = False
        Me.ryksDGV.AllowUserToResizeColumns = False
        Me.ryksDGV.AllowUserToResizeRows = False
        Me.ryksDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ryksDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ryksDGV.Location = New System.Drawing.Point(5, 5)
        Me.ryksDGV.Name = "ryksDGV"
        Me.ryksDGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ryksDGV.RowTemplate.Height = 23
        Me.ryksDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ryksDGV.Size = New System.Drawing.Size(269, 314)
        Me.ryksDGV.TabIndex = 157
        '
        'dcButton
        '
        Me.dcButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.dcButton.Location = New System.Drawing.Point(16, 272)
        Me.dcButton.Name = "dcButton"
        Me.dcButton.Size = New System.Drawing.Size(79, 32)
        Me.dcButton.TabIndex = 157
        Me.dcButton.Text = "导出到EXCEL"
        Me.dcButton.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox5)
        Me.GroupBox16.Controls.Add(Me.Month)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.kjcxButton)
        Me.GroupBox16.Controls.Add(Me.Year)
        Me.GroupBox16.Controls.Add(Me.Label72)
        Me.GroupBox16.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.GroupBox16.Location = New System.Drawing.Point(723, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(285, 51)
        Me.GroupBox16.TabIndex = 158
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "快捷查询"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(17, 22)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 161
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Month
        '
        Me.Month.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Month.Location = New System.Drawing.Point(137, 19)
        Me.Month.Name = "Month"
        Me.Month.Size = New System.Drawing.Size(52, 21)
        Me.Month.TabIndex = 174
        Me.Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label73.Location = New System.Drawing.Point(115, 23)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 12)
        Me.Label73.TabIndex = 173
        Me.Label73.Text = "月："
        '
        'kjcxButton
        '
        Me.kjcxButton.Enabled = False
        Me.kjcxButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.kjcxButton.Location = New System.Drawing.Point(195, 13)
        Me.kjcxButton.Name = "kjcxButton"
        Me.kjcxButton.Size = New System.Drawing.Size(79, 32)
        Me.kjcxButton.TabIndex = 172
        Me.kjcxButton.Text = "查询"
        Me.kjcxButton.UseVisualStyleBackColor = True
        '
        'Year
        '
        Me.Year.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Year.Location = New System.Drawing.Point(59, 19)
        Me.Year.Name = "Year"
        Me.Year.Size = New System.Drawing.Size(52, 21)
        Me.Year.TabIndex = 162
        Me.Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label72.Location = New System.Drawing.Point(38, 23)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(29, 12)
        Me.Label72.TabIndex = 161
        Me.Label72.Text = "年："
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PictureBox2)
        Me.GroupBox17.Controls.Add(Me.PictureBox1)
        Me.GroupBox17.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox17.Controls.Add(Me.CheckBox1)
        Me.GroupBox17.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox17.Controls.Add(Me.ComboBox1)
        Me.GroupBox17.Controls.Add(Me.Label39)
        Me.GroupBox17.Controls.Add(Me.Label40)
        Me.GroupBox17.Controls.Add(Me.Label38)
        Me.GroupBox17.Controls.Add(Me.CheckBox3)
        Me.GroupBox17.Controls.Add(Me.TextBox2)
        Me.GroupBox17.Controls.Add(Me.Label1)
        Me.GroupBox17.Controls.Add(Me.Label41)
        Me.GroupBox17.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.GroupBox17.Location = New System.Drawing.Point(21, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(696, 51)
        Me.GroupBox17.TabIndex = 159
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "筛选"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PictureBox2.Location = New System.Drawing.Point(507, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1, 28)
        Me.PictureBox2.TabIndex = 168
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PictureBox1.Location = New System.Drawing.Point(111, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 28)
        Me.PictureBox1.TabIndex = 167
        Me.PictureBox1.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.DrButton)
        Me.GroupBox18.Controls.Add(Me.HfButton)
        Me.GroupBox18.Controls.Add(Me.dyButton)
        Me.GroupBox18.Controls.Add(Me.cxButton)
        Me.GroupBox18.Controls.Add(Me.BfButton)
        Me.GroupBox18.Controls.Add(Me.dcButton)
        Me.GroupBox18.Controls.Add(Me.scButton)
        Me.GroupBox18.Controls.Add(Me.xgButton)
        Me.GroupBox18.Controls.Add(Me.sxButton)
        Me.GroupBox18.Location = New System.Drawing.Point(898, 63)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(110, 352)
        Me.GroupBox18.TabIndex = 160
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "功能区"
        '
        'DrButton
        '
        Me.DrButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DrButton.Location = New System.Drawing.Point(16, 236)
        Me.DrButton.Name = "DrButton"
        Me.DrButton.Size = New System.Drawing.Size(79, 32)
        Me.DrButton.TabIndex = 161
        Me.DrButton.Text = "导入"
        Me.DrButton.UseVisualStyleBackColor = True
        '
        'HfButton
        '
        Me.HfButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.HfButton.Location = New System.Drawing.Point(16, 200)
        Me.HfButton.Name = "HfButton"
        Me.HfButton.Size = New System.Drawing.Size(79, 32)
        Me.HfButton.TabIndex = 160
        Me.HfButton.Text = "恢复"
        Me.HfButton.UseVisualStyleBackColor = True
        '
        'dyButton
        '
        Me.dyButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.dyButton.Location = New System.Drawing.Point(16, 308)
        Me.dyButton.Name = "dyButton"
        Me.dyButton.Size = New System.Drawing.Size(79, 32)
        Me.dyButton.TabIndex = 158
        Me.dyButton.Text = "打印APACHE II评分表"
        Me.dyButton.UseVisualStyleBackColor = True
        '
        'BfButton
        '
        Me.BfButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.BfButton.Location = New System.Drawing.Point(16, 164)
        Me.BfButton.Name = "BfButton"
        Me.BfButton.Size = New System.Drawing.Size(79, 32)
        Me.BfButton.TabIndex = 159
        Me.BfButton.Text = "备份"
        Me.BfButton.UseVisualStyleBackColor = True
        '
        'YwyljgDGV
        '
        Me.YwyljgDGV.AllowUserToAddRows = False
        Me.YwyljgDGV.AllowUserToDeleteRows = False
        Me.YwyljgDGV.AllowUserToResizeColumns = False
        Me.YwyljgDGV.AllowUserToResizeRows = False
        Me.YwyljgDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.YwyljgDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YwyljgDGV.Location = New System.Drawing.Point(561, 37)
        Me.YwyljgDGV.Name = "YwyljgDGV"
        Me.YwyljgDGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YwyljgDGV.RowTemplate.Height = 23
        Me.YwyljgDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.YwyljgDGV.Size = New System.Drawing.Size(289, 282)
        Me.YwyljgDGV.TabIndex = 159
        '
        'RcyYwTB
        '
        Me.RcyYwTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.RcyYwTB.Location = New System.Drawing.Point(804, 10)
        Me.RcyYwTB.Name = "RcyYwTB"
        Me.RcyYwTB.Size = New System.Drawing.Size(39, 21)
        Me.RcyYwTB.TabIndex = 160
        Me.RcyYwTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label79.Location = New System.Drawing.Point(767, 14)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 12)
        Me.Label79.TabIndex = 161
        Me.Label79.Text = "院外："
        '
        'RcyJzTB
        '
        Me.RcyJzTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.RcyJzTB.Location = New System.Drawing.Point(617, 10)
        Me.RcyJzTB.Name = "RcyJzTB"
        Me.RcyJzTB.Size = New System.Drawing.Size(39, 21)
        Me.RcyJzTB.TabIndex = 162
        Me.RcyJzTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label80.Location = New System.Drawing.Point(569, 14)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(53, 12)
        Me.Label80.TabIndex = 163
        Me.Label80.Text = "急诊科："
        '
        'RcyPtTB
        '
        Me.RcyPtTB.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.RcyPtTB.Location = New System.Drawing.Point(724, 10)
        Me.RcyPtTB.Name = "RcyPtTB"
        Me.RcyPtTB.Size = New System.Drawing.Size(39, 21)
        Me.RcyPtTB.TabIndex = 164
        Me.RcyPtTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label82.Location = New System.Drawing.Point(662, 14)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(65, 12)
        Me.Label82.TabIndex = 165
        Me.Label82.Text = "普通科室："
        '
        '查询
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 765)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "查询"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "查询"
        CType(Me.jbxxDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.cyksDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ryksDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        CType(Me.YwyljgDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
