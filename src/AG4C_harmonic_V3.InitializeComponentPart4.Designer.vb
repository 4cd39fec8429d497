Partial Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label152.Location = New System.Drawing.Point(6, 80)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(104, 16)
        Me.Label152.TabIndex = 23
        Me.Label152.Text = "有功功率Pc："
        '
        'TextBox_PC2
        '
        Me.TextBox_PC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC2.Location = New System.Drawing.Point(120, 71)
        Me.TextBox_PC2.Name = "TextBox_PC2"
        Me.TextBox_PC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PC2.TabIndex = 24
        Me.TextBox_PC2.Text = "0"
        Me.TextBox_PC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Honeydew
        Me.Label151.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label151.Location = New System.Drawing.Point(6, 22)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(72, 16)
        Me.Label151.TabIndex = 7
        Me.Label151.Text = "电压Vc："
        '
        'TextBox_VC2
        '
        Me.TextBox_VC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC2.Location = New System.Drawing.Point(120, 11)
        Me.TextBox_VC2.Name = "TextBox_VC2"
        Me.TextBox_VC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC2.TabIndex = 8
        Me.TextBox_VC2.Text = "0"
        Me.TextBox_VC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Honeydew
        Me.Label153.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label153.Location = New System.Drawing.Point(6, 51)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(72, 16)
        Me.Label153.TabIndex = 21
        Me.Label153.Text = "电流Ic："
        '
        'TextBox_IC2
        '
        Me.TextBox_IC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC2.Location = New System.Drawing.Point(120, 40)
        Me.TextBox_IC2.Name = "TextBox_IC2"
        Me.TextBox_IC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC2.TabIndex = 22
        Me.TextBox_IC2.Text = "0"
        Me.TextBox_IC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label157)
        Me.GroupBox10.Controls.Add(Me.TextBox_PFB2)
        Me.GroupBox10.Controls.Add(Me.Label158)
        Me.GroupBox10.Controls.Add(Me.TextBox_SB2)
        Me.GroupBox10.Controls.Add(Me.Label159)
        Me.GroupBox10.Controls.Add(Me.TextBox_QB2)
        Me.GroupBox10.Controls.Add(Me.Label160)
        Me.GroupBox10.Controls.Add(Me.TextBox_PB2)
        Me.GroupBox10.Controls.Add(Me.Label161)
        Me.GroupBox10.Controls.Add(Me.Label162)
        Me.GroupBox10.Controls.Add(Me.TextBox_VB2)
        Me.GroupBox10.Controls.Add(Me.TextBox_IB2)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Location = New System.Drawing.Point(231, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(195, 196)
        Me.GroupBox10.TabIndex = 33
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "B2相"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Honeydew
        Me.Label157.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label157.Location = New System.Drawing.Point(6, 165)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(112, 16)
        Me.Label157.TabIndex = 29
        Me.Label157.Text = "功率因数PFb："
        '
        'TextBox_PFB2
        '
        Me.TextBox_PFB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB2.Location = New System.Drawing.Point(118, 165)
        Me.TextBox_PFB2.Name = "TextBox_PFB2"
        Me.TextBox_PFB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB2.TabIndex = 30
        Me.TextBox_PFB2.Text = "0"
        Me.TextBox_PFB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Honeydew
        Me.Label158.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label158.Location = New System.Drawing.Point(6, 138)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(104, 16)
        Me.Label158.TabIndex = 27
        Me.Label158.Text = "视在功率Sb："
        '
        'TextBox_SB2
        '
        Me.TextBox_SB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB2.Location = New System.Drawing.Point(118, 139)
        Me.TextBox_SB2.Name = "TextBox_SB2"
        Me.TextBox_SB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB2.TabIndex = 28
        Me.TextBox_SB2.Text = "0"
        Me.TextBox_SB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Honeydew
        Me.Label159.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label159.Location = New System.Drawing.Point(6, 110)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(104, 16)
        Me.Label159.TabIndex = 25
        Me.Label159.Text = "无功功率Qb："
        '
        'TextBox_QB2
        '
        Me.TextBox_QB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB2.Location = New System.Drawing.Point(118, 108)
        Me.TextBox_QB2.Name = "TextBox_QB2"
        Me.TextBox_QB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB2.TabIndex = 26
        Me.TextBox_QB2.Text = "0"
        Me.TextBox_QB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Honeydew
        Me.Label160.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label160.Location = New System.Drawing.Point(6, 79)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(104, 16)
        Me.Label160.TabIndex = 23
        Me.Label160.Text = "有功功率Pb："
        '
        'TextBox_PB2
        '
        Me.TextBox_PB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB2.Location = New System.Drawing.Point(118, 75)
        Me.TextBox_PB2.Name = "TextBox_PB2"
        Me.TextBox_PB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB2.TabIndex = 24
        Me.TextBox_PB2.Text = "0"
        Me.TextBox_PB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Honeydew
        Me.Label161.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label161.Location = New System.Drawing.Point(6, 22)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(72, 16)
        Me.Label161.TabIndex = 7
        Me.Label161.Text = "电压Vb："
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Honeydew
        Me.Label162.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label162.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label162.Location = New System.Drawing.Point(6, 52)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(72, 16)
        Me.Label162.TabIndex = 21
        Me.Label162.Text = "电流Ib："
        '
        'TextBox_VB2
        '
        Me.TextBox_VB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB2.Location = New System.Drawing.Point(118, 15)
        Me.TextBox_VB2.Name = "TextBox_VB2"
        Me.TextBox_VB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB2.TabIndex = 24
        Me.TextBox_VB2.Text = "0"
        Me.TextBox_VB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB2
        '
        Me.TextBox_IB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB2.Location = New System.Drawing.Point(118, 46)
        Me.TextBox_IB2.Name = "TextBox_IB2"
        Me.TextBox_IB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB2.TabIndex = 22
        Me.TextBox_IB2.Text = "0"
        Me.TextBox_IB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage_har
        '
        Me.TabPage_har.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_har.Controls.Add(Me.GroupBox_har)
        Me.TabPage_har.Controls.Add(Me.GroupBox3)
        Me.TabPage_har.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_har.Name = "TabPage_har"
        Me.TabPage_har.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_har.Size = New System.Drawing.Size(917, 441)
        Me.TabPage_har.TabIndex = 3
        Me.TabPage_har.Text = "谐波"
        '
        'GroupBox_har
        '
        Me.GroupBox_har.Controls.Add(Me.GroupBox21)
        Me.GroupBox_har.Controls.Add(Me.Label138)
        Me.GroupBox_har.Controls.Add(Me.TextBox_hareven)
        Me.GroupBox_har.Controls.Add(Me.Label139)
        Me.GroupBox_har.Controls.Add(Me.TextBox_harodd)
        Me.GroupBox_har.Controls.Add(Me.Label140)
        Me.GroupBox_har.Controls.Add(Me.TextBox_haraii)
        Me.GroupBox_har.Controls.Add(Me.Label141)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har30)
        Me.GroupBox_har.Controls.Add(Me.Label142)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har31)
        Me.GroupBox_har.Controls.Add(Me.Label128)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har29)
        Me.GroupBox_har.Controls.Add(Me.Label129)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har28)
        Me.GroupBox_har.Controls.Add(Me.Label130)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har27)
        Me.GroupBox_har.Controls.Add(Me.Label131)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har26)
        Me.GroupBox_har.Controls.Add(Me.Label132)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har25)
        Me.GroupBox_har.Controls.Add(Me.Label133)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har23)
        Me.GroupBox_har.Controls.Add(Me.Label134)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har24)
        Me.GroupBox_har.Controls.Add(Me.Label120)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har22)
        Me.GroupBox_har.Controls.Add(Me.Label121)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har21)
        Me.GroupBox_har.Controls.Add(Me.Label122)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har20)
        Me.GroupBox_har.Controls.Add(Me.Label123)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har19)
        Me.GroupBox_har.Controls.Add(Me.Label124)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har18)
        Me.GroupBox_har.Controls.Add(Me.Label125)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har16)
        Me.GroupBox_har.Controls.Add(Me.Label126)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har17)
        Me.GroupBox_har.Controls.Add(Me.Label112)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har15)
        Me.GroupBox_har.Controls.Add(Me.Label113)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har14)
        Me.GroupBox_har.Controls.Add(Me.Label114)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har13)
        Me.GroupBox_har.Controls.Add(Me.Label115)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har12)
        Me.GroupBox_har.Controls.Add(Me.Label116)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har11)
        Me.GroupBox_har.Controls.Add(Me.Label117)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har9)
        Me.GroupBox_har.Controls.Add(Me.Label118)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har10)
        Me.GroupBox_har.Controls.Add(Me.Label109)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har8)
        Me.GroupBox_har.Controls.Add(Me.Label103)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har7)
        Me.GroupBox_har.Controls.Add(Me.Label104)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har6)
        Me.GroupBox_har.Controls.Add(Me.Label105)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har5)
        Me.GroupBox_har.Controls.Add(Me.Label106)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har4)
        Me.GroupBox_har.Controls.Add(Me.Label107)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har2)
        Me.GroupBox_har.Controls.Add(Me.Label108)
        Me.GroupBox_har.Controls.Add(Me.TextBox_har3)
        Me.GroupBox_har.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_har.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox_har.Name = "GroupBox_har"
        Me.GroupBox_har.Size = New System.Drawing.Size(905, 246)
        Me.GroupBox_har.TabIndex = 29
        Me.GroupBox_har.TabStop = False
        Me.GroupBox_har.Text = "A相电压谐波分量（%）"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RadioButton_dt2)
        Me.GroupBox21.Controls.Add(Me.RadioButton_jt2)
        Me.GroupBox21.Location = New System.Drawing.Point(745, 176)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(86, 61)
        Me.GroupBox21.TabIndex = 94
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "显示"
        '
        'RadioButton_dt2
        '
        Me.RadioButton_dt2.AutoSize = True
        Me.RadioButton_dt2.Checked = True
        Me.RadioButton_dt2.Location = New System.Drawing.Point(16, 39)
        Me.RadioButton_dt2.Name = "RadioButton_dt2"
        Me.RadioButton_dt2.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_dt2.TabIndex = 23
        Me.RadioButton_dt2.TabStop = True
        Me.RadioButton_dt2.Text = "动态"
        Me.RadioButton_dt2.UseVisualStyleBackColor = True
        '
        'RadioButton_jt2
        '
        Me.RadioButton_jt2.AutoSize = True
        Me.RadioButton_jt2.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton_jt2.Name = "RadioButton_jt2"
        Me.RadioButton_jt2.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_jt2.TabIndex = 22
        Me.RadioButton_jt2.Text = "静态"
        Me.RadioButton_jt2.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Honeydew
        Me.Label138.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label138.Location = New System.Drawing.Point(373, 210)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(72, 16)
        Me.Label138.TabIndex = 91
        Me.Label138.Text = "总分量："
        '
        'TextBox_hareven
        '
        Me.TextBox_hareven.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_hareven.Location = New System.Drawing.Point(832, 117)
        Me.TextBox_hareven.Name = "TextBox_hareven"
        Me.TextBox_hareven.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_hareven.TabIndex = 92
        Me.TextBox_hareven.Text = "0.00"
        Me.TextBox_hareven.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_hareven.Visible = False
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Honeydew
        Me.Label139.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label139.Location = New System.Drawing.Point(735, 118)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(88, 16)
        Me.Label139.TabIndex = 89
        Me.Label139.Text = "偶次分量："
        Me.Label139.Visible = False
        '
        'TextBox_harodd
        '
        Me.TextBox_harodd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_harodd.Location = New System.Drawing.Point(832, 87)
        Me.TextBox_harodd.Name = "TextBox_harodd"
        Me.TextBox_harodd.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_harodd.TabIndex = 90
        Me.TextBox_harodd.Text = "0.00"
        Me.TextBox_harodd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_harodd.Visible = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Honeydew
        Me.Label140.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label140.Location = New System.Drawing.Point(735, 88)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(88, 16)
        Me.Label140.TabIndex = 87
        Me.Label140.Text = "奇次分量："
        Me.Label140.Visible = False
        '
        'TextBox_haraii
        '
        Me.TextBox_haraii.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_haraii.Location = New System.Drawing.Point(470, 210)
        Me.TextBox_haraii.Name = "TextBox_haraii"
        Me.TextBox_haraii.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_haraii.TabIndex = 88
        Me.TextBox_haraii.Text = "0.00"
        Me.TextBox_haraii.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Honeydew
        Me.Label141.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label141.Location = New System.Drawing.Point(735, 31)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(88, 16)
        Me.Label141.TabIndex = 83
        Me.Label141.Text = "30次分量："
        Me.Label141.Visible = False
        '
        'TextBox_har30
        '
        Me.TextBox_har30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har30.Location = New System.Drawing.Point(832, 30)
        Me.TextBox_har30.Name = "TextBox_har30"
        Me.TextBox_har30.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har30.TabIndex = 84
        Me.TextBox_har30.Text = "0.00"
        Me.TextBox_har30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har30.Visible = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Honeydew
        Me.Label142.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label142.Location = New System.Drawing.Point(735, 59)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(88, 16)
        Me.Label142.TabIndex = 85
        Me.Label142.Text = "31次分量："
        Me.Label142.Visible = False
        '
        'TextBox_har31
        '
        Me.TextBox_har31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har31.Location = New System.Drawing.Point(832, 58)
        Me.TextBox_har31.Name = "TextBox_har31"
        Me.TextBox_har31.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har31.TabIndex = 86
        Me.TextBox_har31.Text = "0.00"
        Me.TextBox_har31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har31.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Honeydew
        Me.Label128.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label128.Location = New System.Drawing.Point(562, 210)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(88, 16)
        Me.Label128.TabIndex = 79
        Me.Label128.Text = "29次分量："
        Me.Label128.Visible = False
        '
        'TextBox_har29
        '
        Me.TextBox_har29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har29.Location = New System.Drawing.Point(659, 209)
        Me.TextBox_har29.Name = "TextBox_har29"
        Me.TextBox_har29.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har29.TabIndex = 80
        Me.TextBox_har29.Text = "0.00"
        Me.TextBox_har29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har29.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Honeydew
        Me.Label129.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label129.Location = New System.Drawing.Point(562, 181)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(88, 16)
        Me.Label129.TabIndex = 77
        Me.Label129.Text = "28次分量："
        Me.Label129.Visible = False
        '
        'TextBox_har28
        '
        Me.TextBox_har28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har28.Location = New System.Drawing.Point(659, 180)
        Me.TextBox_har28.Name = "TextBox_har28"
        Me.TextBox_har28.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har28.TabIndex = 78
        Me.TextBox_har28.Text = "0.00"
        Me.TextBox_har28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har28.Visible = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Honeydew
        Me.Label130.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label130.Location = New System.Drawing.Point(562, 151)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(88, 16)
        Me.Label130.TabIndex = 75
        Me.Label130.Text = "27次分量："
        Me.Label130.Visible = False
        '
        'TextBox_har27
        '
        Me.TextBox_har27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har27.Location = New System.Drawing.Point(659, 150)
        Me.TextBox_har27.Name = "TextBox_har27"
        Me.TextBox_har27.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har27.TabIndex = 76
        Me.TextBox_har27.Text = "0.00"
        Me.TextBox_har27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har27.Visible = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Honeydew
        Me.Label131.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label131.Location = New System.Drawing.Point(562, 118)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(88, 16)
        Me.Label131.TabIndex = 73
        Me.Label131.Text = "26次分量："
        Me.Label131.Visible = False
        '
        'TextBox_har26
        '
        Me.TextBox_har26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har26.Location = New System.Drawing.Point(659, 117)
        Me.TextBox_har26.Name = "TextBox_har26"
        Me.TextBox_har26.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har26.TabIndex = 74
        Me.TextBox_har26.Text = "0.00"
        Me.TextBox_har26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har26.Visible = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Honeydew
        Me.Label132.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label132.Location = New System.Drawing.Point(562, 88)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(88, 16)
        Me.Label132.TabIndex = 71
        Me.Label132.Text = "25次分量："
        Me.Label132.Visible = False
        '
        'TextBox_har25
        '
        Me.TextBox_har25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har25.Location = New System.Drawing.Point(659, 87)
        Me.TextBox_har25.Name = "TextBox_har25"
        Me.TextBox_har25.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har25.TabIndex = 72
        Me.TextBox_har25.Text = "0.00"
        Me.TextBox_har25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har25.Visible = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Honeydew
        Me.Label133.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label133.Location = New System.Drawing.Point(562, 31)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(88, 16)
        Me.Label133.TabIndex = 67
        Me.Label133.Text = "23次分量："
        Me.Label133.Visible = False
        '
        'TextBox_har23
        '
        Me.TextBox_har23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har23.Location = New System.Drawing.Point(659, 30)
        Me.TextBox_har23.Name = "TextBox_har23"
        Me.TextBox_har23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har23.TabIndex = 68
        Me.TextBox_har23.Text = "0.00"
        Me.TextBox_har23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har23.Visible = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Honeydew
        Me.Label134.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label134.Location = New System.Drawing.Point(562, 59)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(88, 16)
        Me.Label134.TabIndex = 69
        Me.Label134.Text = "24次分量："
        Me.Label134.Visible = False
        '
        'TextBox_har24
        '
        Me.TextBox_har24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har24.Location = New System.Drawing.Point(659, 58)
        Me.TextBox_har24.Name = "TextBox_har24"
        Me.TextBox_har24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har24.TabIndex = 70
        Me.TextBox_har24.Text = "0.00"
        Me.TextBox_har24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har24.Visible = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Honeydew
        Me.Label120.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label120.Location = New System.Drawing.Point(738, 150)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(88, 16)
        Me.Label120.TabIndex = 63
        Me.Label120.Text = "22次分量："
        Me.Label120.Visible = False
        '
        'TextBox_har22
        '
        Me.TextBox_har22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har22.Location = New System.Drawing.Point(832, 149)
        Me.TextBox_har22.Name = "TextBox_har22"
        Me.TextBox_har22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har22.TabIndex = 64
        Me.TextBox_har22.Text = "0.00"
        Me.TextBox_har22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_har22.Visible = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Honeydew
        Me.Label121.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label121.Location = New System.Drawing.Point(373, 181)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(88, 16)
        Me.Label121.TabIndex = 61
        Me.Label121.Text = "21次分量："
        '
        'TextBox_har21
        '
        Me.TextBox_har21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har21.Location = New System.Drawing.Point(470, 180)
        Me.TextBox_har21.Name = "TextBox_har21"
        Me.TextBox_har21.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har21.TabIndex = 62
        Me.TextBox_har21.Text = "0.00"
        Me.TextBox_har21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Honeydew
        Me.Label122.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label122.Location = New System.Drawing.Point(373, 151)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(88, 16)
        Me.Label122.TabIndex = 59
        Me.Label122.Text = "20次分量："
        '
        'TextBox_har20
        '
        Me.TextBox_har20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har20.Location = New System.Drawing.Point(470, 150)
        Me.TextBox_har20.Name = "TextBox_har20"
        Me.TextBox_har20.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har20.TabIndex = 60
        Me.TextBox_har20.Text = "0.00"
        Me.TextBox_har20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Honeydew
        Me.Label123.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label123.Location = New System.Drawing.Point(373, 118)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(88, 16)
        Me.Label123.TabIndex = 57
        Me.Label123.Text = "19次分量："
        '
        'TextBox_har19
        '
        Me.TextBox_har19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har19.Location = New System.Drawing.Point(470, 117)
        Me.TextBox_har19.Name = "TextBox_har19"
        Me.TextBox_har19.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har19.TabIndex = 58
        Me.TextBox_har19.Text = "0.00"
        Me.TextBox_har19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Honeydew
        Me.Label124.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label124.Location = New System.Drawing.Point(373, 88)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(88, 16)
        Me.Label124.TabIndex = 55
        Me.Label124.Text = "18次分量："
        '
        'TextBox_har18
        '
        Me.TextBox_har18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har18.Location = New System.Drawing.Point(470, 87)
        Me.TextBox_har18.Name = "TextBox_har18"
        Me.TextBox_har18.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har18.TabIndex = 56
        Me.TextBox_har18.Text = "0.00"
        Me.TextBox_har18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Honeydew
        Me.Label125.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label125.Location = New System.Drawing.Point(373, 31)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(88, 16)
        Me.Label125.TabIndex = 51
        Me.Label125.Text = "16次分量："
        '
        'TextBox_har16
        '
        Me.TextBox_har16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har16.Location = New System.Drawing.Point(470, 30)
        Me.TextBox_har16.Name = "TextBox_har16"
        Me.TextBox_har16.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har16.TabIndex = 52
        Me.TextBox_har16.Text = "0.00"
        Me.TextBox_har16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Honeydew
        Me.Label126.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label126.Location = New System.Drawing.Point(373, 59)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(88, 16)
        Me.Label126.TabIndex = 53
        Me.Label126.Text = "17次分量："
        '
        'TextBox_har17
        '
        Me.TextBox_har17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har17.Location = New System.Drawing.Point(470, 58)
        Me.TextBox_har17.Name = "TextBox_har17"
        Me.TextBox_har17.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har17.TabIndex = 54
        Me.TextBox_har17.Text = "0.00"
        Me.TextBox_har17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Honeydew
        Me.Label112.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label112.Location = New System.Drawing.Point(186, 210)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(88, 16)
        Me.Label112.TabIndex = 47
        Me.Label112.Text = "15次分量："
        '
        'TextBox_har15
        '
        Me.TextBox_har15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har15.Location = New System.Drawing.Point(283, 209)
        Me.TextBox_har15.Name = "TextBox_har15"
        Me.TextBox_har15.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har15.TabIndex = 48
        Me.TextBox_har15.Text = "0.00"
        Me.TextBox_har15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Honeydew
        Me.Label113.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label113.Location = New System.Drawing.Point(186, 181)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(88, 16)
        Me.Label113.TabIndex = 45
        Me.Label113.Text = "14次分量："
        '
        'TextBox_har14
        '
        Me.TextBox_har14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har14.Location = New System.Drawing.Point(283, 180)
        Me.TextBox_har14.Name = "TextBox_har14"
        Me.TextBox_har14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har14.TabIndex = 46
        Me.TextBox_har14.Text = "0.00"
        Me.TextBox_har14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Honeydew
        Me.Label114.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label114.Location = New System.Drawing.Point(186, 151)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(88, 16)
        Me.Label114.TabIndex = 43
        Me.Label114.Text = "13次分量："
        '
        'TextBox_har13
        '
        Me.TextBox_har13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har13.Location = New System.Drawing.Point(283, 150)
        Me.TextBox_har13.Name = "TextBox_har13"
        Me.TextBox_har13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har13.TabIndex = 44
        Me.TextBox_har13.Text = "0.00"
        Me.TextBox_har13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Honeydew
        Me.Label115.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label115.Location = New System.Drawing.Point(186, 118)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(88, 16)
        Me.Label115.TabIndex = 41
        Me.Label115.Text = "12次分量："
        '
        'TextBox_har12
        '
        Me.TextBox_har12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har12.Location = New System.Drawing.Point(283, 117)
        Me.TextBox_har12.Name = "TextBox_har12"
        Me.TextBox_har12.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har12.TabIndex = 42
        Me.TextBox_har12.Text = "0.00"
        Me.TextBox_har12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Honeydew
        Me.Label116.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label116.Location = New System.Drawing.Point(186, 88)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(88, 16)
        Me.Label116.TabIndex = 39
        Me.Label116.Text = "11次分量："
        '
        'TextBox_har11
        '
        Me.TextBox_har11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har11.Location = New System.Drawing.Point(283, 87)
        Me.TextBox_har11.Name = "TextBox_har11"
        Me.TextBox_har11.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har11.TabIndex = 40
        Me.TextBox_har11.Text = "0.00"
        Me.TextBox_har11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Honeydew
        Me.Label117.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label117.Location = New System.Drawing.Point(186, 31)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(80, 16)
        Me.Label117.TabIndex = 35
        Me.Label117.Text = "9次分量："
        '
        'TextBox_har9
        '
        Me.TextBox_har9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har9.Location = New System.Drawing.Point(283, 30)
        Me.TextBox_har9.Name = "TextBox_har9"
        Me.TextBox_har9.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har9.TabIndex = 36
        Me.TextBox_har9.Text = "0.00"
        Me.TextBox_har9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Honeydew
        Me.Label118.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label118.Location = New System.Drawing.Point(186, 59)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(88, 16)
        Me.Label118.TabIndex = 37
        Me.Label118.Text = "10次分量："
        '
        'TextBox_har10
        '
        Me.TextBox_har10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har10.Location = New System.Drawing.Point(283, 58)
        Me.TextBox_har10.Name = "TextBox_har10"
        Me.TextBox_har10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har10.TabIndex = 38
        Me.TextBox_har10.Text = "0.00"
        Me.TextBox_har10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Honeydew
        Me.Label109.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label109.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label109.Location = New System.Drawing.Point(13, 210)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(80, 16)
        Me.Label109.TabIndex = 31
        Me.Label109.Text = "8次分量："
        '
        'TextBox_har8
        '
        Me.TextBox_har8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har8.Location = New System.Drawing.Point(110, 209)
        Me.TextBox_har8.Name = "TextBox_har8"
        Me.TextBox_har8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har8.TabIndex = 32
        Me.TextBox_har8.Text = "0.00"
        Me.TextBox_har8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Honeydew
        Me.Label103.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label103.Location = New System.Drawing.Point(13, 181)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(80, 16)
        Me.Label103.TabIndex = 29
        Me.Label103.Text = "7次分量："
        '
        'TextBox_har7
        '
        Me.TextBox_har7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har7.Location = New System.Drawing.Point(110, 180)
        Me.TextBox_har7.Name = "TextBox_har7"
        Me.TextBox_har7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har7.TabIndex = 30
        Me.TextBox_har7.Text = "0.00"
        Me.TextBox_har7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Honeydew
        Me.Label104.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label104.Location = New System.Drawing.Point(13, 151)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(80, 16)
        Me.Label104.TabIndex = 27
        Me.Label104.Text = "6次分量："
        '
        'TextBox_har6
        '
        Me.TextBox_har6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har6.Location = New System.Drawing.Point(110, 150)
        Me.TextBox_har6.Name = "TextBox_har6"
        Me.TextBox_har6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har6.TabIndex = 28
        Me.TextBox_har6.Text = "0.00"
        Me.TextBox_har6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Honeydew
        Me.Label105.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label105.Location = New System.Drawing.Point(13, 118)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(80, 16)
        Me.Label105.TabIndex = 25
        Me.Label105.Text = "5次分量："
        '
        'TextBox_har5
        '
        Me.TextBox_har5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har5.Location = New System.Drawing.Point(110, 117)
        Me.TextBox_har5.Name = "TextBox_har5"
        Me.TextBox_har5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har5.TabIndex = 26
        Me.TextBox_har5.Text = "0.00"
        Me.TextBox_har5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Honeydew
        Me.Label106.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label106.Location = New System.Drawing.Point(13, 88)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(80, 16)
        Me.Label106.TabIndex = 23
        Me.Label106.Text = "4次分量："
        '
        'TextBox_har4
        '
        Me.TextBox_har4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har4.Location = New System.Drawing.Point(110, 87)
        Me.TextBox_har4.Name = "TextBox_har4"
        Me.TextBox_har4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har4.TabIndex = 24
    End Sub

End Class
