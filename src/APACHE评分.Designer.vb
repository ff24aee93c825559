<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APACHE评分
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PhTB = New System.Windows.Forms.TextBox()
        Me.ApsTB = New System.Windows.Forms.TextBox()
        Me.TTB = New System.Windows.Forms.TextBox()
        Me.Grid = New unvell.ReoGrid.ReoGridControl()
        Me.Hco3TB = New System.Windows.Forms.TextBox()
        Me.HCTTB = New System.Windows.Forms.TextBox()
        Me.WbcTB = New System.Windows.Forms.TextBox()
        Me.GCS3ComboBox = New System.Windows.Forms.ComboBox()
        Me.GCS2ComboBox = New System.Windows.Forms.ComboBox()
        Me.GCS1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Pao2TB = New System.Windows.Forms.TextBox()
        Me.Mxb1CB = New System.Windows.Forms.CheckBox()
        Me.ChsTB = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Mxb3CB = New System.Windows.Forms.CheckBox()
        Me.Ss1CB = New System.Windows.Forms.CheckBox()
        Me.Mxb4CB = New System.Windows.Forms.CheckBox()
        Me.Ss2CB = New System.Windows.Forms.CheckBox()
        Me.Mxb5CB = New System.Windows.Forms.CheckBox()
        Me.MapTB = New System.Windows.Forms.TextBox()
        Me.Mxb2CB = New System.Windows.Forms.CheckBox()
        Me.DbpTB = New System.Windows.Forms.TextBox()
        Me.DyButton = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RTB = New System.Windows.Forms.TextBox()
        Me.CrTB = New System.Windows.Forms.TextBox()
        Me.SbpTB = New System.Windows.Forms.TextBox()
        Me.PTB = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.CxButton = New System.Windows.Forms.Button()
        Me.NaTB = New System.Windows.Forms.TextBox()
        Me.Do2TB = New System.Windows.Forms.TextBox()
        Me.KTB = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BcButton = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.BtLabel = New System.Windows.Forms.Label()
        Me.RButton = New System.Windows.Forms.Button()
        Me.PfButton = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.YyTB = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ArfCB = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ZyhTB = New System.Windows.Forms.TextBox()
        Me.XmTB = New System.Windows.Forms.TextBox()
        Me.NlTB = New System.Windows.Forms.TextBox()
        Me.NlfTB = New System.Windows.Forms.TextBox()
        Me.ChTB = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.FhButton = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PhTB
        '
        Me.PhTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.PhTB.Location = New System.Drawing.Point(51, 68)
        Me.PhTB.Name = "PhTB"
        Me.PhTB.Size = New System.Drawing.Size(42, 23)
        Me.PhTB.TabIndex = 11
        Me.PhTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ApsTB
        '
        Me.ApsTB.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ApsTB.ForeColor = System.Drawing.Color.Blue
        Me.ApsTB.Location = New System.Drawing.Point(680, 160)
        Me.ApsTB.Name = "ApsTB"
        Me.ApsTB.Size = New System.Drawing.Size(37, 22)
        Me.ApsTB.TabIndex = 0
        Me.ApsTB.TabStop = False
        Me.ApsTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TTB
        '
        Me.TTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.TTB.Location = New System.Drawing.Point(45, 23)
        Me.TTB.Name = "TTB"
        Me.TTB.Size = New System.Drawing.Size(42, 23)
        Me.TTB.TabIndex = 6
        Me.TTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Grid
        '
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.ColumnHeaderContextMenuStrip = Nothing
        Me.Grid.LeadHeaderContextMenuStrip = Nothing
        Me.Grid.Location = New System.Drawing.Point(518, -7)
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeaderContextMenuStrip = Nothing
        Me.Grid.Script = Nothing
        Me.Grid.SheetTabContextMenuStrip = Nothing
        Me.Grid.SheetTabNewButtonVisible = True
        Me.Grid.SheetTabVisible = True
        Me.Grid.SheetTabWidth = 98
        Me.Grid.ShowScrollEndSpacing = True
        Me.Grid.Size = New System.Drawing.Size(173, 77)
        Me.Grid.TabIndex = 258
        Me.Grid.Text = "ReoGridControl1"
        Me.Grid.Visible = False
        '
        'Hco3TB
        '
        Me.Hco3TB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Hco3TB.Location = New System.Drawing.Point(224, 68)
        Me.Hco3TB.Name = "Hco3TB"
        Me.Hco3TB.Size = New System.Drawing.Size(42, 23)
        Me.Hco3TB.TabIndex = 12
        Me.Hco3TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HCTTB
        '
        Me.HCTTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.HCTTB.Location = New System.Drawing.Point(624, 113)
        Me.HCTTB.Name = "HCTTB"
        Me.HCTTB.Size = New System.Drawing.Size(42, 23)
        Me.HCTTB.TabIndex = 20
        Me.HCTTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WbcTB
        '
        Me.WbcTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.WbcTB.Location = New System.Drawing.Point(473, 113)
        Me.WbcTB.Name = "WbcTB"
        Me.WbcTB.Size = New System.Drawing.Size(42, 23)
        Me.WbcTB.TabIndex = 19
        Me.WbcTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GCS3ComboBox
        '
        Me.GCS3ComboBox.FormattingEnabled = True
        Me.GCS3ComboBox.Items.AddRange(New Object() {"刺痛无反应", "刺痛过伸", "刺痛屈曲", "刺痛回缩", "定位准确", "遵令动作"})
        Me.GCS3ComboBox.Location = New System.Drawing.Point(488, 160)
        Me.GCS3ComboBox.Name = "GCS3ComboBox"
        Me.GCS3ComboBox.Size = New System.Drawing.Size(105, 20)
        Me.GCS3ComboBox.TabIndex = 23
        '
        'GCS2ComboBox
        '
        Me.GCS2ComboBox.FormattingEnabled = True
        Me.GCS2ComboBox.Items.AddRange(New Object() {"不能发音", "有音无语", "答非所问", "回答不切题", "回答切题"})
        Me.GCS2ComboBox.Location = New System.Drawing.Point(310, 160)
        Me.GCS2ComboBox.Name = "GCS2ComboBox"
        Me.GCS2ComboBox.Size = New System.Drawing.Size(105, 20)
        Me.GCS2ComboBox.TabIndex = 22
        '
        'GCS1ComboBox
        '
        Me.GCS1ComboBox.DisplayMember = "0"
        Me.GCS1ComboBox.FormattingEnabled = True
        Me.GCS1ComboBox.Items.AddRange(New Object() {"不能睁眼", "刺痛睁眼", "呼之睁眼", "自行睁眼"})
        Me.GCS1ComboBox.Location = New System.Drawing.Point(131, 160)
        Me.GCS1ComboBox.Name = "GCS1ComboBox"
        Me.GCS1ComboBox.Size = New System.Drawing.Size(105, 20)
        Me.GCS1ComboBox.TabIndex = 21
        '
        'Pao2TB
        '
        Me.Pao2TB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Pao2TB.Location = New System.Drawing.Point(431, 68)
        Me.Pao2TB.Name = "Pao2TB"
        Me.Pao2TB.Size = New System.Drawing.Size(42, 23)
        Me.Pao2TB.TabIndex = 13
        Me.Pao2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Mxb1CB
        '
        Me.Mxb1CB.AutoSize = True
        Me.Mxb1CB.Location = New System.Drawing.Point(19, 29)
        Me.Mxb1CB.Name = "Mxb1CB"
        Me.Mxb1CB.Size = New System.Drawing.Size(132, 16)
        Me.Mxb1CB.TabIndex = 24
        Me.Mxb1CB.Text = "严重心血管系统疾病"
        Me.Mxb1CB.UseVisualStyleBackColor = True
        '
        'ChsTB
        '
        Me.ChsTB.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ChsTB.ForeColor = System.Drawing.Color.Blue
        Me.ChsTB.Location = New System.Drawing.Point(680, 60)
        Me.ChsTB.Name = "ChsTB"
        Me.ChsTB.Size = New System.Drawing.Size(37, 22)
        Me.ChsTB.TabIndex = 0
        Me.ChsTB.TabStop = False
        Me.ChsTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label44.Location = New System.Drawing.Point(630, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 15)
        Me.Label44.TabIndex = 247
        Me.Label44.Text = "CHS分："
        '
        'Mxb3CB
        '
        Me.Mxb3CB.AutoSize = True
        Me.Mxb3CB.Location = New System.Drawing.Point(337, 29)
        Me.Mxb3CB.Name = "Mxb3CB"
        Me.Mxb3CB.Size = New System.Drawing.Size(96, 16)
        Me.Mxb3CB.TabIndex = 26
        Me.Mxb3CB.Text = "严重肝脏疾病"
        Me.Mxb3CB.UseVisualStyleBackColor = True
        '
        'Ss1CB
        '
        Me.Ss1CB.AutoSize = True
        Me.Ss1CB.Enabled = False
        Me.Ss1CB.Location = New System.Drawing.Point(19, 64)
        Me.Ss1CB.Name = "Ss1CB"
        Me.Ss1CB.Size = New System.Drawing.Size(84, 16)
        Me.Ss1CB.TabIndex = 29
        Me.Ss1CB.Text = "择期手术后"
        Me.Ss1CB.UseVisualStyleBackColor = True
        '
        'Mxb4CB
        '
        Me.Mxb4CB.AutoSize = True
        Me.Mxb4CB.Location = New System.Drawing.Point(466, 29)
        Me.Mxb4CB.Name = "Mxb4CB"
        Me.Mxb4CB.Size = New System.Drawing.Size(96, 16)
        Me.Mxb4CB.TabIndex = 27
        Me.Mxb4CB.Text = "严重肾脏疾病"
        Me.Mxb4CB.UseVisualStyleBackColor = True
        '
        'Ss2CB
        '
        Me.Ss2CB.AutoSize = True
        Me.Ss2CB.Enabled = False
        Me.Ss2CB.Location = New System.Drawing.Point(184, 64)
        Me.Ss2CB.Name = "Ss2CB"
        Me.Ss2CB.Size = New System.Drawing.Size(144, 16)
        Me.Ss2CB.TabIndex = 30
        Me.Ss2CB.Text = "未行手术或择期手术后"
        Me.Ss2CB.UseVisualStyleBackColor = True
        '
        'Mxb5CB
        '
        Me.Mxb5CB.AutoSize = True
        Me.Mxb5CB.Location = New System.Drawing.Point(595, 29)
        Me.Mxb5CB.Name = "Mxb5CB"
        Me.Mxb5CB.Size = New System.Drawing.Size(120, 16)
        Me.Mxb5CB.TabIndex = 28
        Me.Mxb5CB.Text = "严重免疫功能障碍"
        Me.Mxb5CB.UseVisualStyleBackColor = True
        '
        'MapTB
        '
        Me.MapTB.Enabled = False
        Me.MapTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.MapTB.Location = New System.Drawing.Point(311, 23)
        Me.MapTB.Name = "MapTB"
        Me.MapTB.Size = New System.Drawing.Size(42, 23)
        Me.MapTB.TabIndex = 186
        Me.MapTB.TabStop = False
        Me.MapTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Mxb2CB
        '
        Me.Mxb2CB.AutoSize = True
        Me.Mxb2CB.Location = New System.Drawing.Point(184, 29)
        Me.Mxb2CB.Name = "Mxb2CB"
        Me.Mxb2CB.Size = New System.Drawing.Size(120, 16)
        Me.Mxb2CB.TabIndex = 25
        Me.Mxb2CB.Text = "严重呼吸系统疾病"
        Me.Mxb2CB.UseVisualStyleBackColor = True
        '
        'DbpTB
        '
        Me.DbpTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.DbpTB.Location = New System.Drawing.Point(233, 23)
        Me.DbpTB.Name = "DbpTB"
        Me.DbpTB.Size = New System.Drawing.Size(42, 23)
        Me.DbpTB.TabIndex = 8
        Me.DbpTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DyButton
        '
        Me.DyButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.DyButton.Location = New System.Drawing.Point(344, 427)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(54, 32)
        Me.DyButton.TabIndex = 267
        Me.DyButton.Text = "打印"
        Me.DyButton.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Location = New System.Drawing.Point(199, 431)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(74, 24)
        Me.TextBox2.TabIndex = 274
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(74, 431)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 24)
        Me.TextBox1.TabIndex = 273
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTB
        '
        Me.RTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.RTB.Location = New System.Drawing.Point(525, 23)
        Me.RTB.Name = "RTB"
        Me.RTB.Size = New System.Drawing.Size(42, 23)
        Me.RTB.TabIndex = 10
        Me.RTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CrTB
        '
        Me.CrTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CrTB.Location = New System.Drawing.Point(291, 113)
        Me.CrTB.Name = "CrTB"
        Me.CrTB.Size = New System.Drawing.Size(42, 23)
        Me.CrTB.TabIndex = 17
        Me.CrTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SbpTB
        '
        Me.SbpTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.SbpTB.Location = New System.Drawing.Point(155, 23)
        Me.SbpTB.Name = "SbpTB"
        Me.SbpTB.Size = New System.Drawing.Size(42, 23)
        Me.SbpTB.TabIndex = 7
        Me.SbpTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PTB
        '
        Me.PTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.PTB.Location = New System.Drawing.Point(421, 23)
        Me.PTB.Name = "PTB"
        Me.PTB.Size = New System.Drawing.Size(42, 23)
        Me.PTB.TabIndex = 9
        Me.PTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.Location = New System.Drawing.Point(43, 14)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(120, 22)
        Me.TextBox5.TabIndex = 275
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "缓存R值，不含%"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox5.Visible = False
        '
        'CxButton
        '
        Me.CxButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CxButton.Location = New System.Drawing.Point(407, 427)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(54, 32)
        Me.CxButton.TabIndex = 268
        Me.CxButton.Text = "查询"
        Me.CxButton.UseVisualStyleBackColor = True
        '
        'NaTB
        '
        Me.NaTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.NaTB.Location = New System.Drawing.Point(51, 113)
        Me.NaTB.Name = "NaTB"
        Me.NaTB.Size = New System.Drawing.Size(42, 23)
        Me.NaTB.TabIndex = 15
        Me.NaTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Do2TB
        '
        Me.Do2TB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Do2TB.Location = New System.Drawing.Point(598, 68)
        Me.Do2TB.Name = "Do2TB"
        Me.Do2TB.Size = New System.Drawing.Size(42, 23)
        Me.Do2TB.TabIndex = 14
        Me.Do2TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KTB
        '
        Me.KTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.KTB.Location = New System.Drawing.Point(169, 113)
        Me.KTB.Name = "KTB"
        Me.KTB.Size = New System.Drawing.Size(42, 23)
        Me.KTB.TabIndex = 16
        Me.KTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label43.Location = New System.Drawing.Point(630, 164)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 15)
        Me.Label43.TabIndex = 181
        Me.Label43.Text = "APS分："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(393, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 12)
        Me.Label13.TabIndex = 187
        Me.Label13.Text = "3.P："
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(267, 73)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 12)
        Me.Label42.TabIndex = 239
        Me.Label42.Text = "mmol/L"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(528, 431)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 24)
        Me.Label1.TabIndex = 278
        Me.Label1.Text = "试用版本"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(650, 436)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 19)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = "版权：李华"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BcButton
        '
        Me.BcButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.BcButton.Location = New System.Drawing.Point(281, 427)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(54, 32)
        Me.BcButton.TabIndex = 266
        Me.BcButton.Text = "保存"
        Me.BcButton.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(283, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 12)
        Me.Label12.TabIndex = 185
        Me.Label12.Text = "MAP："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(497, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 189
        Me.Label14.Text = "4.R："
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(94, 73)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(137, 12)
        Me.Label41.TabIndex = 237
        Me.Label41.Text = "血清HCO3（无血气时）："
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(666, 118)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 236
        Me.Label39.Text = "%"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(354, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 193
        Me.Label19.Text = "mmHg"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(115, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 12)
        Me.Label10.TabIndex = 181
        Me.Label10.Text = "2.SBP："
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label40.Location = New System.Drawing.Point(578, 118)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 234
        Me.Label40.Text = "11.HCT："
        '
        'BtLabel
        '
        Me.BtLabel.AutoSize = True
        Me.BtLabel.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BtLabel.ForeColor = System.Drawing.Color.Black
        Me.BtLabel.Location = New System.Drawing.Point(272, 14)
        Me.BtLabel.Name = "BtLabel"
        Me.BtLabel.Size = New System.Drawing.Size(205, 28)
        Me.BtLabel.TabIndex = 272
        Me.BtLabel.Text = "APACHE II评分软件"
        Me.BtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RButton
        '
        Me.RButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.RButton.Location = New System.Drawing.Point(139, 427)
        Me.RButton.Name = "RButton"
        Me.RButton.Size = New System.Drawing.Size(54, 32)
        Me.RButton.TabIndex = 265
        Me.RButton.Text = "R值"
        Me.RButton.UseVisualStyleBackColor = True
        '
        'PfButton
        '
        Me.PfButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.PfButton.Location = New System.Drawing.Point(14, 427)
        Me.PfButton.Name = "PfButton"
        Me.PfButton.Size = New System.Drawing.Size(54, 32)
        Me.PfButton.TabIndex = 264
        Me.PfButton.Text = "评分"
        Me.PfButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Mxb1CB)
        Me.GroupBox3.Controls.Add(Me.ChsTB)
        Me.GroupBox3.Controls.Add(Me.Mxb2CB)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Mxb3CB)
        Me.GroupBox3.Controls.Add(Me.Ss1CB)
        Me.GroupBox3.Controls.Add(Me.Mxb4CB)
        Me.GroupBox3.Controls.Add(Me.Ss2CB)
        Me.GroupBox3.Controls.Add(Me.Mxb5CB)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 319)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(724, 96)
        Me.GroupBox3.TabIndex = 271
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "慢性病手术情况"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(444, 62)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(166, 22)
        Me.TextBox4.TabIndex = 257
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(352, 62)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(86, 22)
        Me.TextBox3.TabIndex = 256
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(205, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 183
        Me.Label11.Text = "DBP："
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(88, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 12)
        Me.Label21.TabIndex = 194
        Me.Label21.Text = "℃"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(464, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 12)
        Me.Label22.TabIndex = 195
        Me.Label22.Text = "bpm"
        '
        'YyTB
        '
        Me.YyTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.YyTB.Location = New System.Drawing.Point(554, 22)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Size = New System.Drawing.Size(183, 23)
        Me.YyTB.TabIndex = 277
        Me.YyTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.YyTB.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PhTB)
        Me.GroupBox2.Controls.Add(Me.ApsTB)
        Me.GroupBox2.Controls.Add(Me.TTB)
        Me.GroupBox2.Controls.Add(Me.Grid)
        Me.GroupBox2.Controls.Add(Me.Hco3TB)
        Me.GroupBox2.Controls.Add(Me.HCTTB)
        Me.GroupBox2.Controls.Add(Me.WbcTB)
        Me.GroupBox2.Controls.Add(Me.GCS3ComboBox)
        Me.GroupBox2.Controls.Add(Me.GCS2ComboBox)
        Me.GroupBox2.Controls.Add(Me.GCS1ComboBox)
        Me.GroupBox2.Controls.Add(Me.Pao2TB)
        Me.GroupBox2.Controls.Add(Me.MapTB)
        Me.GroupBox2.Controls.Add(Me.DbpTB)
        Me.GroupBox2.Controls.Add(Me.RTB)
        Me.GroupBox2.Controls.Add(Me.CrTB)
        Me.GroupBox2.Controls.Add(Me.SbpTB)
        Me.GroupBox2.Controls.Add(Me.PTB)
        Me.GroupBox2.Controls.Add(Me.NaTB)
        Me.GroupBox2.Controls.Add(Me.Do2TB)
        Me.GroupBox2.Controls.Add(Me.KTB)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.ArfCB)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(724, 198)
        Me.GroupBox2.TabIndex = 270
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "急性生理学评分"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(515, 118)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 233
        Me.Label37.Text = "×10^9/L"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(17, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 12)
        Me.Label8.TabIndex = 179
        Me.Label8.Text = "1.T："
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label38.Location = New System.Drawing.Point(426, 118)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 12)
        Me.Label38.TabIndex = 231
        Me.Label38.Text = "10.WBC："
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(568, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 196
        Me.Label23.Text = "bpm"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(17, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 12)
        Me.Label25.TabIndex = 197
        Me.Label25.Text = "5.PH："
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(420, 164)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 12)
        Me.Label36.TabIndex = 229
        Me.Label36.Text = "③肢体动作："
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(245, 73)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 12)
        Me.Label24.TabIndex = 199
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(240, 164)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 12)
        Me.Label35.TabIndex = 227
        Me.Label35.Text = "②语言反应："
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(313, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(125, 12)
        Me.Label26.TabIndex = 200
        Me.Label26.Text = "6.PaO2（FiO2<50%）："
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(61, 164)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 12)
        Me.Label34.TabIndex = 225
        Me.Label34.Text = "①睁眼反应："
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(640, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 202
        Me.Label27.Text = "mmHg"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(17, 163)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 12)
        Me.Label33.TabIndex = 224
        Me.Label33.Text = "12.GCS："
        '
        'ArfCB
        '
        Me.ArfCB.AutoSize = True
        Me.ArfCB.Enabled = False
        Me.ArfCB.Location = New System.Drawing.Point(378, 116)
        Me.ArfCB.Name = "ArfCB"
        Me.ArfCB.Size = New System.Drawing.Size(42, 16)
        Me.ArfCB.TabIndex = 18
        Me.ArfCB.Text = "ARF"
        Me.ArfCB.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(334, 118)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 12)
        Me.Label28.TabIndex = 221
        Me.Label28.Text = "umol/L"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(256, 118)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 12)
        Me.Label32.TabIndex = 219
        Me.Label32.Text = "9.Cr："
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(212, 118)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 12)
        Me.Label31.TabIndex = 218
        Me.Label31.Text = "mmol/L"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(479, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 12)
        Me.Label15.TabIndex = 203
        Me.Label15.Text = "A-aDO2(FiO2>=50%) ： "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(141, 118)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 12)
        Me.Label30.TabIndex = 207
        Me.Label30.Text = "8.K："
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(17, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 205
        Me.Label16.Text = "7.Na："
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(93, 118)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 216
        Me.Label29.Text = "mmol/L"
        '
        'ZyhTB
        '
        Me.ZyhTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(199, 23)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Size = New System.Drawing.Size(65, 23)
        Me.ZyhTB.TabIndex = 2
        Me.ZyhTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'XmTB
        '
        Me.XmTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.XmTB.Location = New System.Drawing.Point(51, 23)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Size = New System.Drawing.Size(90, 23)
        Me.XmTB.TabIndex = 1
        Me.XmTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NlTB
        '
        Me.NlTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.NlTB.Location = New System.Drawing.Point(306, 23)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Size = New System.Drawing.Size(42, 23)
        Me.NlTB.TabIndex = 3
        Me.NlTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NlfTB
        '
        Me.NlfTB.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NlfTB.ForeColor = System.Drawing.Color.Blue
        Me.NlfTB.Location = New System.Drawing.Point(679, 24)
        Me.NlfTB.Name = "NlfTB"
        Me.NlfTB.Size = New System.Drawing.Size(37, 22)
        Me.NlfTB.TabIndex = 0
        Me.NlfTB.TabStop = False
        Me.NlfTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChTB
        '
        Me.ChTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ChTB.Location = New System.Drawing.Point(384, 23)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Size = New System.Drawing.Size(42, 23)
        Me.ChTB.TabIndex = 4
        Me.ChTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(500, 24)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(105, 21)
        Me.DateTimePicker1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 11.0!)
        Me.Label6.Location = New System.Drawing.Point(623, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 15)
        Me.Label6.TabIndex = 179
        Me.Label6.Text = "年龄分："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(350, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "床号："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(442, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 176
        Me.Label5.Text = "评估日期："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(271, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "年龄："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ZyhTB)
        Me.GroupBox1.Controls.Add(Me.XmTB)
        Me.GroupBox1.Controls.Add(Me.NlTB)
        Me.GroupBox1.Controls.Add(Me.NlfTB)
        Me.GroupBox1.Controls.Add(Me.ChTB)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(724, 58)
        Me.GroupBox1.TabIndex = 269
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "基本信息"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(17, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 169
        Me.Label18.Text = "姓名："
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(152, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 171
        Me.Label20.Text = "住院号："
        '
        'FhButton
        '
        Me.FhButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.FhButton.Location = New System.Drawing.Point(470, 427)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(54, 32)
        Me.FhButton.TabIndex = 279
        Me.FhButton.Text = "返回"
        Me.FhButton.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(129, 257)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(294, 90)
        Me.DataGridView2.TabIndex = 280
        Me.DataGridView2.Visible = False
        '
        'APACHE评分
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 467)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.FhButton)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.BtLabel)
        Me.Controls.Add(Me.RButton)
        Me.Controls.Add(Me.PfButton)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "APACHE评分"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "APACHE II评分"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PhTB As TextBox
    Friend WithEvents ApsTB As TextBox
    Friend WithEvents TTB As TextBox
    Friend WithEvents Grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents Hco3TB As TextBox
    Friend WithEvents HCTTB As TextBox
    Friend WithEvents WbcTB As TextBox
    Friend WithEvents GCS3ComboBox As ComboBox
    Friend WithEvents GCS2ComboBox As ComboBox
    Friend WithEvents GCS1ComboBox As ComboBox
    Friend WithEvents Pao2TB As TextBox
    Friend WithEvents Mxb1CB As CheckBox
    Friend WithEvents ChsTB As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Mxb3CB As CheckBox
    Friend WithEvents Ss1CB As CheckBox
    Friend WithEvents Mxb4CB As CheckBox
    Friend WithEvents Ss2CB As CheckBox
    Friend WithEvents Mxb5CB As CheckBox
    Friend WithEvents MapTB As TextBox
    Friend WithEvents Mxb2CB As CheckBox
    Friend WithEvents DbpTB As TextBox
    Friend WithEvents DyButton As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents RTB As TextBox
    Friend WithEvents CrTB As TextBox
    Friend WithEvents SbpTB As TextBox
    Friend WithEvents PTB As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents CxButton As Button
    Friend WithEvents NaTB As TextBox
    Friend WithEvents Do2TB As TextBox
    Friend WithEvents KTB As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BcButton As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents BtLabel As Label
    Friend WithEvents RButton As Button
    Friend WithEvents PfButton As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents YyTB As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents ArfCB As CheckBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents ZyhTB As TextBox
    Friend WithEvents XmTB As TextBox
    Friend WithEvents NlTB As TextBox
    Friend WithEvents NlfTB As TextBox
    Friend WithEvents ChTB As TextBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents FhButton As Button
    Friend WithEvents DataGridView2 As DataGridView
End Class
