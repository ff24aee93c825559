<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APACHE评分2
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox = New System.Windows.Forms.GroupBox()
        Me.RB12 = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB14 = New System.Windows.Forms.RadioButton()
        Me.RB9 = New System.Windows.Forms.RadioButton()
        Me.RB15 = New System.Windows.Forms.RadioButton()
        Me.RB24 = New System.Windows.Forms.RadioButton()
        Me.RB10 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.RB18 = New System.Windows.Forms.RadioButton()
        Me.RB17 = New System.Windows.Forms.RadioButton()
        Me.RB16 = New System.Windows.Forms.RadioButton()
        Me.RB13 = New System.Windows.Forms.RadioButton()
        Me.RB23 = New System.Windows.Forms.RadioButton()
        Me.RB3 = New System.Windows.Forms.RadioButton()
        Me.RB20 = New System.Windows.Forms.RadioButton()
        Me.RB7 = New System.Windows.Forms.RadioButton()
        Me.RB22 = New System.Windows.Forms.RadioButton()
        Me.RB11 = New System.Windows.Forms.RadioButton()
        Me.RB8 = New System.Windows.Forms.RadioButton()
        Me.RB5 = New System.Windows.Forms.RadioButton()
        Me.RB19 = New System.Windows.Forms.RadioButton()
        Me.RB6 = New System.Windows.Forms.RadioButton()
        Me.RB21 = New System.Windows.Forms.RadioButton()
        Me.RB4 = New System.Windows.Forms.RadioButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RB25 = New System.Windows.Forms.RadioButton()
        Me.RB26 = New System.Windows.Forms.RadioButton()
        Me.RB27 = New System.Windows.Forms.RadioButton()
        Me.RB29 = New System.Windows.Forms.RadioButton()
        Me.RB28 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RB48 = New System.Windows.Forms.RadioButton()
        Me.RB49 = New System.Windows.Forms.RadioButton()
        Me.RB50 = New System.Windows.Forms.RadioButton()
        Me.RB52 = New System.Windows.Forms.RadioButton()
        Me.RB51 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RB41 = New System.Windows.Forms.RadioButton()
        Me.RB30 = New System.Windows.Forms.RadioButton()
        Me.RB43 = New System.Windows.Forms.RadioButton()
        Me.RB38 = New System.Windows.Forms.RadioButton()
        Me.RB44 = New System.Windows.Forms.RadioButton()
        Me.RB39 = New System.Windows.Forms.RadioButton()
        Me.RB31 = New System.Windows.Forms.RadioButton()
        Me.RB47 = New System.Windows.Forms.RadioButton()
        Me.RB46 = New System.Windows.Forms.RadioButton()
        Me.RB45 = New System.Windows.Forms.RadioButton()
        Me.RB42 = New System.Windows.Forms.RadioButton()
        Me.RB32 = New System.Windows.Forms.RadioButton()
        Me.RB36 = New System.Windows.Forms.RadioButton()
        Me.RB40 = New System.Windows.Forms.RadioButton()
        Me.RB37 = New System.Windows.Forms.RadioButton()
        Me.RB34 = New System.Windows.Forms.RadioButton()
        Me.RB35 = New System.Windows.Forms.RadioButton()
        Me.RB33 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(717, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "已选择"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox
        '
        Me.GroupBox.Location = New System.Drawing.Point(43, 77)
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(767, 157)
        Me.GroupBox.TabIndex = 174
        Me.GroupBox.TabStop = False
        Me.GroupBox.Text = "由下列原因所致呼吸功能不全或衰竭/心功能不全或衰竭/创伤、神经系统、其它"
        '
        'RB12
        '
        Me.RB12.AutoSize = True
        Me.RB12.Location = New System.Drawing.Point(653, 131)
        Me.RB12.Name = "RB12"
        Me.RB12.Size = New System.Drawing.Size(119, 16)
        Me.RB12.TabIndex = 279
        Me.RB12.TabStop = True
        Me.RB12.Text = "糖尿病酮症酸中毒"
        Me.RB12.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(56, 98)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(83, 16)
        Me.RB1.TabIndex = 256
        Me.RB1.TabStop = True
        Me.RB1.Text = "哮喘或过敏"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB14
        '
        Me.RB14.AutoSize = True
        Me.RB14.Location = New System.Drawing.Point(173, 164)
        Me.RB14.Name = "RB14"
        Me.RB14.Size = New System.Drawing.Size(59, 16)
        Me.RB14.TabIndex = 271
        Me.RB14.TabStop = True
        Me.RB14.Text = "败血症"
        Me.RB14.UseVisualStyleBackColor = True
        '
        'RB9
        '
        Me.RB9.AutoSize = True
        Me.RB9.Location = New System.Drawing.Point(297, 131)
        Me.RB9.Name = "RB9"
        Me.RB9.Size = New System.Drawing.Size(107, 16)
        Me.RB9.TabIndex = 264
        Me.RB9.TabStop = True
        Me.RB9.Text = "充血性心力衰竭"
        Me.RB9.UseVisualStyleBackColor = True
        '
        'RB15
        '
        Me.RB15.AutoSize = True
        Me.RB15.Location = New System.Drawing.Point(297, 164)
        Me.RB15.Name = "RB15"
        Me.RB15.Size = New System.Drawing.Size(71, 16)
        Me.RB15.TabIndex = 278
        Me.RB15.TabStop = True
        Me.RB15.Text = "药物过量"
        Me.RB15.UseVisualStyleBackColor = True
        '
        'RB24
        '
        Me.RB24.AutoSize = True
        Me.RB24.Location = New System.Drawing.Point(653, 197)
        Me.RB24.Name = "RB24"
        Me.RB24.Size = New System.Drawing.Size(143, 16)
        Me.RB24.TabIndex = 263
        Me.RB24.TabStop = True
        Me.RB24.Text = "失血性或低血容量休克"
        Me.RB24.UseVisualStyleBackColor = True
        '
        'RB10
        '
        Me.RB10.AutoSize = True
        Me.RB10.Location = New System.Drawing.Point(413, 131)
        Me.RB10.Name = "RB10"
        Me.RB10.Size = New System.Drawing.Size(95, 16)
        Me.RB10.TabIndex = 270
        Me.RB10.TabStop = True
        Me.RB10.Text = "冠状动脉疾病"
        Me.RB10.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(173, 98)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(47, 16)
        Me.RB2.TabIndex = 257
        Me.RB2.TabStop = True
        Me.RB2.Text = "COPD"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB18
        '
        Me.RB18.AutoSize = True
        Me.RB18.Location = New System.Drawing.Point(653, 164)
        Me.RB18.Name = "RB18"
        Me.RB18.Size = New System.Drawing.Size(107, 16)
        Me.RB18.TabIndex = 272
        Me.RB18.TabStop = True
        Me.RB18.Text = "胸或腹腔动脉瘤"
        Me.RB18.UseVisualStyleBackColor = True
        '
        'RB17
        '
        Me.RB17.AutoSize = True
        Me.RB17.Location = New System.Drawing.Point(536, 164)
        Me.RB17.Name = "RB17"
        Me.RB17.Size = New System.Drawing.Size(47, 16)
        Me.RB17.TabIndex = 265
        Me.RB17.TabStop = True
        Me.RB17.Text = "肿瘤"
        Me.RB17.UseVisualStyleBackColor = True
        '
        'RB16
        '
        Me.RB16.AutoSize = True
        Me.RB16.Location = New System.Drawing.Point(413, 164)
        Me.RB16.Name = "RB16"
        Me.RB16.Size = New System.Drawing.Size(71, 16)
        Me.RB16.TabIndex = 277
        Me.RB16.TabStop = True
        Me.RB16.Text = "癫痫发作"
        Me.RB16.UseVisualStyleBackColor = True
        '
        'RB13
        '
        Me.RB13.AutoSize = True
        Me.RB13.Location = New System.Drawing.Point(56, 164)
        Me.RB13.Name = "RB13"
        Me.RB13.Size = New System.Drawing.Size(47, 16)
        Me.RB13.TabIndex = 262
        Me.RB13.TabStop = True
        Me.RB13.Text = "感染"
        Me.RB13.UseVisualStyleBackColor = True
        '
        'RB23
        '
        Me.RB23.AutoSize = True
        Me.RB23.Location = New System.Drawing.Point(536, 197)
        Me.RB23.Name = "RB23"
        Me.RB23.Size = New System.Drawing.Size(83, 16)
        Me.RB23.TabIndex = 269
        Me.RB23.TabStop = True
        Me.RB23.Text = "心源性休克"
        Me.RB23.UseVisualStyleBackColor = True
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Location = New System.Drawing.Point(297, 98)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(107, 16)
        Me.RB3.TabIndex = 258
        Me.RB3.TabStop = True
        Me.RB3.Text = "非心源性肺水肿"
        Me.RB3.UseVisualStyleBackColor = True
        '
        'RB20
        '
        Me.RB20.AutoSize = True
        Me.RB20.Location = New System.Drawing.Point(173, 197)
        Me.RB20.Name = "RB20"
        Me.RB20.Size = New System.Drawing.Size(59, 16)
        Me.RB20.TabIndex = 273
        Me.RB20.TabStop = True
        Me.RB20.Text = "多发伤"
        Me.RB20.UseVisualStyleBackColor = True
        '
        'RB7
        '
        Me.RB7.AutoSize = True
        Me.RB7.Location = New System.Drawing.Point(56, 131)
        Me.RB7.Name = "RB7"
        Me.RB7.Size = New System.Drawing.Size(59, 16)
        Me.RB7.TabIndex = 266
        Me.RB7.TabStop = True
        Me.RB7.Text = "高血压"
        Me.RB7.UseVisualStyleBackColor = True
        '
        'RB22
        '
        Me.RB22.AutoSize = True
        Me.RB22.Location = New System.Drawing.Point(413, 197)
        Me.RB22.Name = "RB22"
        Me.RB22.Size = New System.Drawing.Size(83, 16)
        Me.RB22.TabIndex = 276
        Me.RB22.TabStop = True
        Me.RB22.Text = "消化道出血"
        Me.RB22.UseVisualStyleBackColor = True
        '
        'RB11
        '
        Me.RB11.AutoSize = True
        Me.RB11.Location = New System.Drawing.Point(536, 131)
        Me.RB11.Name = "RB11"
        Me.RB11.Size = New System.Drawing.Size(83, 16)
        Me.RB11.TabIndex = 261
        Me.RB11.TabStop = True
        Me.RB11.Text = "误吸或中毒"
        Me.RB11.UseVisualStyleBackColor = True
        '
        'RB8
        '
        Me.RB8.AutoSize = True
        Me.RB8.Location = New System.Drawing.Point(173, 131)
        Me.RB8.Name = "RB8"
        Me.RB8.Size = New System.Drawing.Size(71, 16)
        Me.RB8.TabIndex = 268
        Me.RB8.TabStop = True
        Me.RB8.Text = "心律失常"
        Me.RB8.UseVisualStyleBackColor = True
        '
        'RB5
        '
        Me.RB5.AutoSize = True
        Me.RB5.Location = New System.Drawing.Point(536, 98)
        Me.RB5.Name = "RB5"
        Me.RB5.Size = New System.Drawing.Size(95, 16)
        Me.RB5.TabIndex = 259
        Me.RB5.TabStop = True
        Me.RB5.Text = "呼吸骤停以后"
        Me.RB5.UseVisualStyleBackColor = True
        '
        'RB19
        '
        Me.RB19.AutoSize = True
        Me.RB19.Location = New System.Drawing.Point(56, 197)
        Me.RB19.Name = "RB19"
        Me.RB19.Size = New System.Drawing.Size(71, 16)
        Me.RB19.TabIndex = 274
        Me.RB19.TabStop = True
        Me.RB19.Text = "头部外伤"
        Me.RB19.UseVisualStyleBackColor = True
        '
        'RB6
        '
        Me.RB6.AutoSize = True
        Me.RB6.Location = New System.Drawing.Point(653, 98)
        Me.RB6.Name = "RB6"
        Me.RB6.Size = New System.Drawing.Size(95, 16)
        Me.RB6.TabIndex = 267
        Me.RB6.TabStop = True
        Me.RB6.Text = "心跳骤停以后"
        Me.RB6.UseVisualStyleBackColor = True
        '
        'RB21
        '
        Me.RB21.AutoSize = True
        Me.RB21.Location = New System.Drawing.Point(297, 197)
        Me.RB21.Name = "RB21"
        Me.RB21.Size = New System.Drawing.Size(71, 16)
        Me.RB21.TabIndex = 275
        Me.RB21.TabStop = True
        Me.RB21.Text = "颅内出血"
        Me.RB21.UseVisualStyleBackColor = True
        '
        'RB4
        '
        Me.RB4.AutoSize = True
        Me.RB4.Location = New System.Drawing.Point(413, 98)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(59, 16)
        Me.RB4.TabIndex = 260
        Me.RB4.TabStop = True
        Me.RB4.Text = "肺栓塞"
        Me.RB4.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(304, 21)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(264, 28)
        Me.Label45.TabIndex = 250
        Me.Label45.Text = "选择患者住院的最主要病种"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(43, 240)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(767, 60)
        Me.GroupBox3.TabIndex = 280
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "若主要疾病不在上述范围，可按所涉及的主要器官系统选择"
        '
        'RB25
        '
        Me.RB25.AutoSize = True
        Me.RB25.Location = New System.Drawing.Point(56, 267)
        Me.RB25.Name = "RB25"
        Me.RB25.Size = New System.Drawing.Size(83, 16)
        Me.RB25.TabIndex = 256
        Me.RB25.TabStop = True
        Me.RB25.Text = "心血管系统"
        Me.RB25.UseVisualStyleBackColor = True
        '
        'RB26
        '
        Me.RB26.AutoSize = True
        Me.RB26.Location = New System.Drawing.Point(173, 267)
        Me.RB26.Name = "RB26"
        Me.RB26.Size = New System.Drawing.Size(71, 16)
        Me.RB26.TabIndex = 257
        Me.RB26.TabStop = True
        Me.RB26.Text = "呼吸系统"
        Me.RB26.UseVisualStyleBackColor = True
        '
        'RB27
        '
        Me.RB27.AutoSize = True
        Me.RB27.Location = New System.Drawing.Point(297, 267)
        Me.RB27.Name = "RB27"
        Me.RB27.Size = New System.Drawing.Size(71, 16)
        Me.RB27.TabIndex = 258
        Me.RB27.TabStop = True
        Me.RB27.Text = "神经系统"
        Me.RB27.UseVisualStyleBackColor = True
        '
        'RB29
        '
        Me.RB29.AutoSize = True
        Me.RB29.Location = New System.Drawing.Point(536, 267)
        Me.RB29.Name = "RB29"
        Me.RB29.Size = New System.Drawing.Size(155, 16)
        Me.RB29.TabIndex = 259
        Me.RB29.TabStop = True
        Me.RB29.Text = "内分泌、代谢系统或肾脏"
        Me.RB29.UseVisualStyleBackColor = True
        '
        'RB28
        '
        Me.RB28.AutoSize = True
        Me.RB28.Location = New System.Drawing.Point(413, 267)
        Me.RB28.Name = "RB28"
        Me.RB28.Size = New System.Drawing.Size(71, 16)
        Me.RB28.TabIndex = 260
        Me.RB28.TabStop = True
        Me.RB28.Text = "消化系统"
        Me.RB28.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(43, 455)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(767, 60)
        Me.GroupBox4.TabIndex = 281
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "若主要疾病不在上述范围，可按所涉及的主要器官系统选择"
        '
        'RB48
        '
        Me.RB48.AutoSize = True
        Me.RB48.Location = New System.Drawing.Point(56, 481)
        Me.RB48.Name = "RB48"
        Me.RB48.Size = New System.Drawing.Size(83, 16)
        Me.RB48.TabIndex = 256
        Me.RB48.TabStop = True
        Me.RB48.Text = "心血管系统"
        Me.RB48.UseVisualStyleBackColor = True
        '
        'RB49
        '
        Me.RB49.AutoSize = True
        Me.RB49.Location = New System.Drawing.Point(173, 481)
        Me.RB49.Name = "RB49"
        Me.RB49.Size = New System.Drawing.Size(71, 16)
        Me.RB49.TabIndex = 257
        Me.RB49.TabStop = True
        Me.RB49.Text = "呼吸系统"
        Me.RB49.UseVisualStyleBackColor = True
        '
        'RB50
        '
        Me.RB50.AutoSize = True
        Me.RB50.Location = New System.Drawing.Point(297, 481)
        Me.RB50.Name = "RB50"
        Me.RB50.Size = New System.Drawing.Size(71, 16)
        Me.RB50.TabIndex = 258
        Me.RB50.TabStop = True
        Me.RB50.Text = "神经系统"
        Me.RB50.UseVisualStyleBackColor = True
        '
        'RB52
        '
        Me.RB52.AutoSize = True
        Me.RB52.Location = New System.Drawing.Point(536, 481)
        Me.RB52.Name = "RB52"
        Me.RB52.Size = New System.Drawing.Size(155, 16)
        Me.RB52.TabIndex = 259
        Me.RB52.TabStop = True
        Me.RB52.Text = "内分泌、代谢系统或肾脏"
        Me.RB52.UseVisualStyleBackColor = True
        '
        'RB51
        '
        Me.RB51.AutoSize = True
        Me.RB51.Location = New System.Drawing.Point(413, 481)
        Me.RB51.Name = "RB51"
        Me.RB51.Size = New System.Drawing.Size(71, 16)
        Me.RB51.TabIndex = 260
        Me.RB51.TabStop = True
        Me.RB51.Text = "消化系统"
        Me.RB51.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(43, 322)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(767, 127)
        Me.GroupBox5.TabIndex = 282
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "各系统手术病种"
        '
        'RB41
        '
        Me.RB41.AutoSize = True
        Me.RB41.Location = New System.Drawing.Point(653, 379)
        Me.RB41.Name = "RB41"
        Me.RB41.Size = New System.Drawing.Size(155, 16)
        Me.RB41.TabIndex = 279
        Me.RB41.TabStop = True
        Me.RB41.Text = "椎板切除及其它脊髓手术"
        Me.RB41.UseVisualStyleBackColor = True
        '
        'RB30
        '
        Me.RB30.AutoSize = True
        Me.RB30.Location = New System.Drawing.Point(56, 346)
        Me.RB30.Name = "RB30"
        Me.RB30.Size = New System.Drawing.Size(59, 16)
        Me.RB30.TabIndex = 256
        Me.RB30.TabStop = True
        Me.RB30.Text = "多发伤"
        Me.RB30.UseVisualStyleBackColor = True
        '
        'RB43
        '
        Me.RB43.AutoSize = True
        Me.RB43.Location = New System.Drawing.Point(173, 412)
        Me.RB43.Name = "RB43"
        Me.RB43.Size = New System.Drawing.Size(83, 16)
        Me.RB43.TabIndex = 271
        Me.RB43.TabStop = True
        Me.RB43.Text = "失血性休克"
        Me.RB43.UseVisualStyleBackColor = True
        '
        'RB38
        '
        Me.RB38.AutoSize = True
        Me.RB38.Location = New System.Drawing.Point(297, 379)
        Me.RB38.Name = "RB38"
        Me.RB38.Size = New System.Drawing.Size(95, 16)
        Me.RB38.TabIndex = 264
        Me.RB38.TabStop = True
        Me.RB38.Text = "胸腔肿瘤手术"
        Me.RB38.UseVisualStyleBackColor = True
        '
        'RB44
        '
        Me.RB44.AutoSize = True
        Me.RB44.Location = New System.Drawing.Point(297, 412)
        Me.RB44.Name = "RB44"
        Me.RB44.Size = New System.Drawing.Size(83, 16)
        Me.RB44.TabIndex = 278
        Me.RB44.TabStop = True
        Me.RB44.Text = "术后败血症"
        Me.RB44.UseVisualStyleBackColor = True
        '
        'RB39
        '
        Me.RB39.AutoSize = True
        Me.RB39.Location = New System.Drawing.Point(413, 379)
        Me.RB39.Name = "RB39"
        Me.RB39.Size = New System.Drawing.Size(83, 16)
        Me.RB39.TabIndex = 270
        Me.RB39.TabStop = True
        Me.RB39.Text = "肾肿瘤手术"
        Me.RB39.UseVisualStyleBackColor = True
        '
        'RB31
        '
        Me.RB31.AutoSize = True
        Me.RB31.Location = New System.Drawing.Point(173, 346)
        Me.RB31.Name = "RB31"
        Me.RB31.Size = New System.Drawing.Size(71, 16)
        Me.RB31.TabIndex = 257
        Me.RB31.TabStop = True
        Me.RB31.Text = "头部外伤"
        Me.RB31.UseVisualStyleBackColor = True
        '
        'RB47
        '
        Me.RB47.AutoSize = True
        Me.RB47.Location = New System.Drawing.Point(653, 412)
        Me.RB47.Name = "RB47"
        Me.RB47.Size = New System.Drawing.Size(119, 16)
        Me.RB47.TabIndex = 272
        Me.RB47.TabStop = True
        Me.RB47.Text = "术后呼吸功能不全"
        Me.RB47.UseVisualStyleBackColor = True
        '
        'RB46
        '
        Me.RB46.AutoSize = True
        Me.RB46.Location = New System.Drawing.Point(536, 412)
        Me.RB46.Name = "RB46"
        Me.RB46.Size = New System.Drawing.Size(95, 16)
        Me.RB46.TabIndex = 265
        Me.RB46.TabStop = True
        Me.RB46.Text = "术后呼吸骤停"
        Me.RB46.UseVisualStyleBackColor = True
        '
        'RB45
        '
        Me.RB45.AutoSize = True
        Me.RB45.Location = New System.Drawing.Point(413, 412)
        Me.RB45.Name = "RB45"
        Me.RB45.Size = New System.Drawing.Size(95, 16)
        Me.RB45.TabIndex = 277
        Me.RB45.TabStop = True
        Me.RB45.Text = "术后心跳骤停"
        Me.RB45.UseVisualStyleBackColor = True
        '
        'RB42
        '
        Me.RB42.AutoSize = True
        Me.RB42.Location = New System.Drawing.Point(56, 412)
        Me.RB42.Name = "RB42"
        Me.RB42.Size = New System.Drawing.Size(83, 16)
        Me.RB42.TabIndex = 262
        Me.RB42.TabStop = True
        Me.RB42.Text = "消化道出血"
        Me.RB42.UseVisualStyleBackColor = True
        '
        'RB32
        '
        Me.RB32.AutoSize = True
        Me.RB32.Location = New System.Drawing.Point(297, 346)
        Me.RB32.Name = "RB32"
        Me.RB32.Size = New System.Drawing.Size(95, 16)
        Me.RB32.TabIndex = 258
        Me.RB32.TabStop = True
        Me.RB32.Text = "颅内血肿手术"
        Me.RB32.UseVisualStyleBackColor = True
        '
        'RB36
        '
        Me.RB36.AutoSize = True
        Me.RB36.Location = New System.Drawing.Point(56, 379)
        Me.RB36.Name = "RB36"
        Me.RB36.Size = New System.Drawing.Size(95, 16)
        Me.RB36.TabIndex = 266
        Me.RB36.TabStop = True
        Me.RB36.Text = "心脏瓣膜手术"
        Me.RB36.UseVisualStyleBackColor = True
        '
        'RB40
        '
        Me.RB40.AutoSize = True
        Me.RB40.Location = New System.Drawing.Point(536, 379)
        Me.RB40.Name = "RB40"
        Me.RB40.Size = New System.Drawing.Size(83, 16)
        Me.RB40.TabIndex = 261
        Me.RB40.TabStop = True
        Me.RB40.Text = "肾移植手术"
        Me.RB40.UseVisualStyleBackColor = True
        '
        'RB37
        '
        Me.RB37.AutoSize = True
        Me.RB37.Location = New System.Drawing.Point(173, 379)
        Me.RB37.Name = "RB37"
        Me.RB37.Size = New System.Drawing.Size(95, 16)
        Me.RB37.TabIndex = 268
        Me.RB37.TabStop = True
        Me.RB37.Text = "外周血管手术"
        Me.RB37.UseVisualStyleBackColor = True
        '
        'RB34
        '
        Me.RB34.AutoSize = True
        Me.RB34.Location = New System.Drawing.Point(536, 346)
        Me.RB34.Name = "RB34"
        Me.RB34.Size = New System.Drawing.Size(83, 16)
        Me.RB34.TabIndex = 259
        Me.RB34.TabStop = True
        Me.RB34.Text = "消化道肿瘤"
        Me.RB34.UseVisualStyleBackColor = True
        '
        'RB35
        '
        Me.RB35.AutoSize = True
        Me.RB35.Location = New System.Drawing.Point(653, 346)
        Me.RB35.Name = "RB35"
        Me.RB35.Size = New System.Drawing.Size(119, 16)
        Me.RB35.TabIndex = 267
        Me.RB35.TabStop = True
        Me.RB35.Text = "消化道穿孔或梗阻"
        Me.RB35.UseVisualStyleBackColor = True
        '
        'RB33
        '
        Me.RB33.AutoSize = True
        Me.RB33.Location = New System.Drawing.Point(413, 346)
        Me.RB33.Name = "RB33"
        Me.RB33.Size = New System.Drawing.Size(95, 16)
        Me.RB33.TabIndex = 260
        Me.RB33.TabStop = True
        Me.RB33.Text = "颅内肿瘤手术"
        Me.RB33.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Red
        Me.PictureBox2.Location = New System.Drawing.Point(0, 310)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(815, 1)
        Me.PictureBox2.TabIndex = 283
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(8, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 179)
        Me.Label1.TabIndex = 284
        Me.Label1.Text = "非 手 术 患 者"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(8, 346)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 142)
        Me.Label2.TabIndex = 285
        Me.Label2.Text = "手 术 患 者"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(0, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(815, 1)
        Me.PictureBox1.TabIndex = 286
        Me.PictureBox1.TabStop = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'APACHE评分2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 522)
        Me.Controls.Add(Me.RB48)
        Me.Controls.Add(Me.RB49)
        Me.Controls.Add(Me.RB41)
        Me.Controls.Add(Me.RB50)
        Me.Controls.Add(Me.RB25)
        Me.Controls.Add(Me.RB52)
        Me.Controls.Add(Me.RB30)
        Me.Controls.Add(Me.RB51)
        Me.Controls.Add(Me.RB43)
        Me.Controls.Add(Me.RB26)
        Me.Controls.Add(Me.RB38)
        Me.Controls.Add(Me.RB12)
        Me.Controls.Add(Me.RB44)
        Me.Controls.Add(Me.RB27)
        Me.Controls.Add(Me.RB39)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RB31)
        Me.Controls.Add(Me.RB29)
        Me.Controls.Add(Me.RB47)
        Me.Controls.Add(Me.RB1)
        Me.Controls.Add(Me.RB46)
        Me.Controls.Add(Me.RB28)
        Me.Controls.Add(Me.RB45)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RB42)
        Me.Controls.Add(Me.RB14)
        Me.Controls.Add(Me.RB32)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RB36)
        Me.Controls.Add(Me.RB9)
        Me.Controls.Add(Me.RB40)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.RB37)
        Me.Controls.Add(Me.RB15)
        Me.Controls.Add(Me.RB34)
        Me.Controls.Add(Me.RB35)
        Me.Controls.Add(Me.RB24)
        Me.Controls.Add(Me.RB33)
        Me.Controls.Add(Me.RB10)
        Me.Controls.Add(Me.RB2)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.RB18)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RB17)
        Me.Controls.Add(Me.RB16)
        Me.Controls.Add(Me.RB7)
        Me.Controls.Add(Me.RB13)
        Me.Controls.Add(Me.RB4)
        Me.Controls.Add(Me.RB23)
        Me.Controls.Add(Me.RB21)
        Me.Controls.Add(Me.RB3)
        Me.Controls.Add(Me.RB6)
        Me.Controls.Add(Me.RB20)
        Me.Controls.Add(Me.RB19)
        Me.Controls.Add(Me.RB5)
        Me.Controls.Add(Me.RB22)
        Me.Controls.Add(Me.RB8)
        Me.Controls.Add(Me.RB11)
        Me.Controls.Add(Me.GroupBox)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "APACHE评分2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "APACHE II评分~评估死亡风险的主要病种"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents GroupBox As Windows.Forms.GroupBox
    Friend WithEvents Label45 As Windows.Forms.Label
    Friend WithEvents RB1 As Windows.Forms.RadioButton
    Friend WithEvents RB2 As Windows.Forms.RadioButton
    Friend WithEvents RB3 As Windows.Forms.RadioButton
    Friend WithEvents RB5 As Windows.Forms.RadioButton
    Friend WithEvents RB4 As Windows.Forms.RadioButton
    Friend WithEvents RB11 As Windows.Forms.RadioButton
    Friend WithEvents RB13 As Windows.Forms.RadioButton
    Friend WithEvents RB24 As Windows.Forms.RadioButton
    Friend WithEvents RB9 As Windows.Forms.RadioButton
    Friend WithEvents RB17 As Windows.Forms.RadioButton
    Friend WithEvents RB7 As Windows.Forms.RadioButton
    Friend WithEvents RB6 As Windows.Forms.RadioButton
    Friend WithEvents RB20 As Windows.Forms.RadioButton
    Friend WithEvents RB18 As Windows.Forms.RadioButton
    Friend WithEvents RB14 As Windows.Forms.RadioButton
    Friend WithEvents RB10 As Windows.Forms.RadioButton
    Friend WithEvents RB23 As Windows.Forms.RadioButton
    Friend WithEvents RB8 As Windows.Forms.RadioButton
    Friend WithEvents RB12 As Windows.Forms.RadioButton
    Friend WithEvents RB15 As Windows.Forms.RadioButton
    Friend WithEvents RB16 As Windows.Forms.RadioButton
    Friend WithEvents RB22 As Windows.Forms.RadioButton
    Friend WithEvents RB21 As Windows.Forms.RadioButton
    Friend WithEvents RB19 As Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As Windows.Forms.GroupBox
    Friend WithEvents RB25 As Windows.Forms.RadioButton
    Friend WithEvents RB26 As Windows.Forms.RadioButton
    Friend WithEvents RB27 As Windows.Forms.RadioButton
    Friend WithEvents RB29 As Windows.Forms.RadioButton
    Friend WithEvents RB28 As Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As Windows.Forms.GroupBox
    Friend WithEvents RB48 As Windows.Forms.RadioButton
    Friend WithEvents RB49 As Windows.Forms.RadioButton
    Friend WithEvents RB50 As Windows.Forms.RadioButton
    Friend WithEvents RB52 As Windows.Forms.RadioButton
    Friend WithEvents RB51 As Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As Windows.Forms.GroupBox
    Friend WithEvents RB41 As Windows.Forms.RadioButton
    Friend WithEvents RB30 As Windows.Forms.RadioButton
    Friend WithEvents RB43 As Windows.Forms.RadioButton
    Friend WithEvents RB38 As Windows.Forms.RadioButton
    Friend WithEvents RB44 As Windows.Forms.RadioButton
    Friend WithEvents RB39 As Windows.Forms.RadioButton
    Friend WithEvents RB31 As Windows.Forms.RadioButton
    Friend WithEvents RB47 As Windows.Forms.RadioButton
    Friend WithEvents RB46 As Windows.Forms.RadioButton
    Friend WithEvents RB45 As Windows.Forms.RadioButton
    Friend WithEvents RB42 As Windows.Forms.RadioButton
    Friend WithEvents RB32 As Windows.Forms.RadioButton
    Friend WithEvents RB36 As Windows.Forms.RadioButton
    Friend WithEvents RB40 As Windows.Forms.RadioButton
    Friend WithEvents RB37 As Windows.Forms.RadioButton
    Friend WithEvents RB34 As Windows.Forms.RadioButton
    Friend WithEvents RB35 As Windows.Forms.RadioButton
    Friend WithEvents RB33 As Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Friend WithEvents ErrorProvider1 As Windows.Forms.ErrorProvider
End Class
