Partial Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AG3C_harmonic))
        '
        'TextBox_har2
        '
        Me.TextBox_har2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har2.TabIndex = 8
        Me.TextBox_har2.Text = "0.00"
        Me.TextBox_har2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Honeydew
        Me.Label108.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label108.Location = New System.Drawing.Point(13, 59)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 16)
        Me.Label108.TabIndex = 21
        Me.Label108.Text = "3次分量："
        '
        'TextBox_har3
        '
        Me.TextBox_har3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har3.Location = New System.Drawing.Point(110, 58)
        Me.TextBox_har3.Name = "TextBox_har3"
        Me.TextBox_har3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_har3.TabIndex = 22
        Me.TextBox_har3.Text = "0.00"
        Me.TextBox_har3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox3.Controls.Add(Me.RadioButton_haria)
        Me.GroupBox3.Controls.Add(Me.RadioButton_haric)
        Me.GroupBox3.Controls.Add(Me.RadioButton_harvc)
        Me.GroupBox3.Controls.Add(Me.RadioButton_harva)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(905, 54)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "谐波选择"
        '
        'RadioButton_haria
        '
        Me.RadioButton_haria.AutoSize = True
        Me.RadioButton_haria.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_haria.Location = New System.Drawing.Point(414, 22)
        Me.RadioButton_haria.Name = "RadioButton_haria"
        Me.RadioButton_haria.Size = New System.Drawing.Size(102, 25)
        Me.RadioButton_haria.TabIndex = 24
        Me.RadioButton_haria.TabStop = True
        Me.RadioButton_haria.Text = "A路电流"
        Me.RadioButton_haria.UseVisualStyleBackColor = True
        '
        'RadioButton_haric
        '
        Me.RadioButton_haric.AutoSize = True
        Me.RadioButton_haric.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_haric.Location = New System.Drawing.Point(627, 23)
        Me.RadioButton_haric.Name = "RadioButton_haric"
        Me.RadioButton_haric.Size = New System.Drawing.Size(102, 25)
        Me.RadioButton_haric.TabIndex = 23
        Me.RadioButton_haric.TabStop = True
        Me.RadioButton_haric.Text = "C路电流"
        Me.RadioButton_haric.UseVisualStyleBackColor = True
        '
        'RadioButton_harvc
        '
        Me.RadioButton_harvc.AutoSize = True
        Me.RadioButton_harvc.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_harvc.Location = New System.Drawing.Point(204, 23)
        Me.RadioButton_harvc.Name = "RadioButton_harvc"
        Me.RadioButton_harvc.Size = New System.Drawing.Size(113, 25)
        Me.RadioButton_harvc.TabIndex = 20
        Me.RadioButton_harvc.TabStop = True
        Me.RadioButton_harvc.Text = "BC线电压"
        Me.RadioButton_harvc.UseVisualStyleBackColor = True
        '
        'RadioButton_harva
        '
        Me.RadioButton_harva.AutoSize = True
        Me.RadioButton_harva.Checked = True
        Me.RadioButton_harva.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_harva.Location = New System.Drawing.Point(14, 22)
        Me.RadioButton_harva.Name = "RadioButton_harva"
        Me.RadioButton_harva.Size = New System.Drawing.Size(113, 25)
        Me.RadioButton_harva.TabIndex = 18
        Me.RadioButton_harva.TabStop = True
        Me.RadioButton_harva.Text = "AB线电压"
        Me.RadioButton_harva.UseVisualStyleBackColor = True
        '
        'TabPage_show
        '
        Me.TabPage_show.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_show.Controls.Add(Me.Button_energy)
        Me.TabPage_show.Controls.Add(Me.Button_phase)
        Me.TabPage_show.Controls.Add(Me.Label32)
        Me.TabPage_show.Controls.Add(Me.TextBox_irange)
        Me.TabPage_show.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage_show.Controls.Add(Me.TextBox_vrange)
        Me.TabPage_show.Controls.Add(Me.GroupBox_ALL)
        Me.TabPage_show.Controls.Add(Me.GroupBox_C)
        Me.TabPage_show.Controls.Add(Me.GroupBox_A)
        Me.TabPage_show.Controls.Add(Me.GroupBox_display)
        Me.TabPage_show.Controls.Add(Me.Button4)
        Me.TabPage_show.Controls.Add(Me.GroupBox1)
        Me.TabPage_show.Controls.Add(Me.GroupBox2)
        Me.TabPage_show.Controls.Add(Me.Label4)
        Me.TabPage_show.Controls.Add(Me.Button_init)
        Me.TabPage_show.Controls.Add(Me.Button_hand_cal)
        Me.TabPage_show.Controls.Add(Me.Button_max)
        Me.TabPage_show.Controls.Add(Me.Button_zero)
        Me.TabPage_show.Controls.Add(Me.Button1)
        Me.TabPage_show.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage_show.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_show.Name = "TabPage_show"
        Me.TabPage_show.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_show.Size = New System.Drawing.Size(917, 441)
        Me.TabPage_show.TabIndex = 0
        Me.TabPage_show.Text = "显示"
        '
        'Button_energy
        '
        Me.Button_energy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_energy.Location = New System.Drawing.Point(369, 353)
        Me.Button_energy.Name = "Button_energy"
        Me.Button_energy.Size = New System.Drawing.Size(96, 23)
        Me.Button_energy.TabIndex = 35
        Me.Button_energy.Text = "电能清零"
        Me.Button_energy.UseVisualStyleBackColor = False
        '
        'Button_phase
        '
        Me.Button_phase.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_phase.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_phase.Location = New System.Drawing.Point(249, 312)
        Me.Button_phase.Name = "Button_phase"
        Me.Button_phase.Size = New System.Drawing.Size(105, 23)
        Me.Button_phase.TabIndex = 34
        Me.Button_phase.Text = "相位校准"
        Me.Button_phase.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Honeydew
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(190, 221)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(284, 218)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxRecieve.Location = New System.Drawing.Point(3, 341)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(351, 95)
        Me.TextBoxRecieve.TabIndex = 10
        Me.TextBoxRecieve.Text = ""
        '
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(102, 217)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_ALL
        '
        Me.GroupBox_ALL.Controls.Add(Me.Label29)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKVAH)
        Me.GroupBox_ALL.Controls.Add(Me.Label31)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_FKVAH)
        Me.GroupBox_ALL.Controls.Add(Me.Label49)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label50)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_F)
        Me.GroupBox_ALL.Controls.Add(Me.Label51)
        Me.GroupBox_ALL.Controls.Add(Me.Label52)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_PF)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_FKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label53)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_S)
        Me.GroupBox_ALL.Controls.Add(Me.Label54)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_Q)
        Me.GroupBox_ALL.Controls.Add(Me.Label55)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_P)
        Me.GroupBox_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_ALL.Location = New System.Drawing.Point(644, 0)
        Me.GroupBox_ALL.Name = "GroupBox_ALL"
        Me.GroupBox_ALL.Size = New System.Drawing.Size(266, 285)
        Me.GroupBox_ALL.TabIndex = 31
        Me.GroupBox_ALL.TabStop = False
        Me.GroupBox_ALL.Text = "总和"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(15, 257)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 16)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "反向无功电能："
        '
        'TextBox_NKVAH
        '
        Me.TextBox_NKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKVAH.Location = New System.Drawing.Point(141, 256)
        Me.TextBox_NKVAH.Name = "TextBox_NKVAH"
        Me.TextBox_NKVAH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_NKVAH.TabIndex = 40
        Me.TextBox_NKVAH.Text = "0"
        Me.TextBox_NKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Honeydew
        Me.Label31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(15, 227)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 16)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "正向无功电能："
        '
        'TextBox_FKVAH
        '
        Me.TextBox_FKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKVAH.Location = New System.Drawing.Point(141, 226)
        Me.TextBox_FKVAH.Name = "TextBox_FKVAH"
        Me.TextBox_FKVAH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_FKVAH.TabIndex = 38
        Me.TextBox_FKVAH.Text = "0"
        Me.TextBox_FKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Honeydew
        Me.Label49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label49.Location = New System.Drawing.Point(15, 198)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 16)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "反向有功电能："
        '
        'TextBox_NKWH
        '
        Me.TextBox_NKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH.Location = New System.Drawing.Point(142, 197)
        Me.TextBox_NKWH.Name = "TextBox_NKWH"
        Me.TextBox_NKWH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_NKWH.TabIndex = 36
        Me.TextBox_NKWH.Text = "0"
        Me.TextBox_NKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Honeydew
        Me.Label50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.Location = New System.Drawing.Point(15, 138)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 16)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "频率F："
        '
        'TextBox_F
        '
        Me.TextBox_F.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F.Location = New System.Drawing.Point(141, 138)
        Me.TextBox_F.Name = "TextBox_F"
        Me.TextBox_F.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_F.TabIndex = 32
        Me.TextBox_F.Text = "0"
        Me.TextBox_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Honeydew
        Me.Label51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label51.Location = New System.Drawing.Point(15, 111)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 16)
        Me.Label51.TabIndex = 29
        Me.Label51.Text = "功率因数PF："
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Honeydew
        Me.Label52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label52.Location = New System.Drawing.Point(15, 168)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(120, 16)
        Me.Label52.TabIndex = 33
        Me.Label52.Text = "正向有功电能："
        '
        'TextBox_PF
        '
        Me.TextBox_PF.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF.Location = New System.Drawing.Point(141, 111)
        Me.TextBox_PF.Name = "TextBox_PF"
        Me.TextBox_PF.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_PF.TabIndex = 30
        Me.TextBox_PF.Text = "0"
        Me.TextBox_PF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_FKWH
        '
        Me.TextBox_FKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH.Location = New System.Drawing.Point(141, 167)
        Me.TextBox_FKWH.Name = "TextBox_FKWH"
        Me.TextBox_FKWH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_FKWH.TabIndex = 34
        Me.TextBox_FKWH.Text = "0"
        Me.TextBox_FKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Honeydew
        Me.Label53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label53.Location = New System.Drawing.Point(15, 80)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 27
        Me.Label53.Text = "视在功率S："
        '
        'TextBox_S
        '
        Me.TextBox_S.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S.Location = New System.Drawing.Point(141, 80)
        Me.TextBox_S.Name = "TextBox_S"
        Me.TextBox_S.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_S.TabIndex = 28
        Me.TextBox_S.Text = "0"
        Me.TextBox_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Honeydew
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label54.Location = New System.Drawing.Point(15, 52)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(96, 16)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "无功功率Q："
        '
        'TextBox_Q
        '
        Me.TextBox_Q.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q.Location = New System.Drawing.Point(141, 46)
        Me.TextBox_Q.Name = "TextBox_Q"
        Me.TextBox_Q.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_Q.TabIndex = 26
        Me.TextBox_Q.Text = "0"
        Me.TextBox_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Honeydew
        Me.Label55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label55.Location = New System.Drawing.Point(15, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(96, 16)
        Me.Label55.TabIndex = 23
        Me.Label55.Text = "有功功率P："
        '
        'TextBox_P
        '
        Me.TextBox_P.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P.Location = New System.Drawing.Point(141, 15)
        Me.TextBox_P.Name = "TextBox_P"
        Me.TextBox_P.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_P.TabIndex = 24
        Me.TextBox_P.Text = "0"
        Me.TextBox_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_C
        '
        Me.GroupBox_C.Controls.Add(Me.Label43)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PFC)
        Me.GroupBox_C.Controls.Add(Me.Label44)
        Me.GroupBox_C.Controls.Add(Me.TextBox_SC)
        Me.GroupBox_C.Controls.Add(Me.Label45)
        Me.GroupBox_C.Controls.Add(Me.TextBox_QC)
        Me.GroupBox_C.Controls.Add(Me.Label46)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PC)
        Me.GroupBox_C.Controls.Add(Me.Label47)
        Me.GroupBox_C.Controls.Add(Me.TextBox_VC)
        Me.GroupBox_C.Controls.Add(Me.Label48)
        Me.GroupBox_C.Controls.Add(Me.TextBox_IC)
        Me.GroupBox_C.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_C.Location = New System.Drawing.Point(439, 6)
        Me.GroupBox_C.Name = "GroupBox_C"
        Me.GroupBox_C.Size = New System.Drawing.Size(199, 196)
        Me.GroupBox_C.TabIndex = 30
        Me.GroupBox_C.TabStop = False
        Me.GroupBox_C.Text = "C相"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Honeydew
        Me.Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label43.Location = New System.Drawing.Point(6, 165)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(112, 16)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "功率因数PFc："
        '
        'TextBox_PFC
        '
        Me.TextBox_PFC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC.Location = New System.Drawing.Point(120, 161)
        Me.TextBox_PFC.Name = "TextBox_PFC"
        Me.TextBox_PFC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFC.TabIndex = 30
        Me.TextBox_PFC.Text = "0"
        Me.TextBox_PFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Honeydew
        Me.Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label44.Location = New System.Drawing.Point(6, 138)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 16)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "视在功率Sc："
        '
        'TextBox_SC
        '
        Me.TextBox_SC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC.Location = New System.Drawing.Point(120, 134)
        Me.TextBox_SC.Name = "TextBox_SC"
        Me.TextBox_SC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SC.TabIndex = 28
        Me.TextBox_SC.Text = "0"
        Me.TextBox_SC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Honeydew
        Me.Label45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label45.Location = New System.Drawing.Point(6, 111)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 16)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "无功功率Qc："
        '
        'TextBox_QC
        '
        Me.TextBox_QC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC.Location = New System.Drawing.Point(120, 104)
        Me.TextBox_QC.Name = "TextBox_QC"
        Me.TextBox_QC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QC.TabIndex = 26
        Me.TextBox_QC.Text = "0"
        Me.TextBox_QC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Honeydew
        Me.Label46.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label46.Location = New System.Drawing.Point(6, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 16)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "有功功率Pc："
        '
        'TextBox_PC
        '
        Me.TextBox_PC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC.Location = New System.Drawing.Point(120, 71)
        Me.TextBox_PC.Name = "TextBox_PC"
        Me.TextBox_PC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PC.TabIndex = 24
        Me.TextBox_PC.Text = "0"
        Me.TextBox_PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Honeydew
        Me.Label47.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label47.Location = New System.Drawing.Point(6, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 16)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "电压Vbc："
        '
        'TextBox_VC
        '
        Me.TextBox_VC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC.Location = New System.Drawing.Point(120, 11)
        Me.TextBox_VC.Name = "TextBox_VC"
        Me.TextBox_VC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC.TabIndex = 8
        Me.TextBox_VC.Text = "0"
        Me.TextBox_VC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Honeydew
        Me.Label48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label48.Location = New System.Drawing.Point(6, 51)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 16)
        Me.Label48.TabIndex = 21
        Me.Label48.Text = "电流Ic："
        '
        'TextBox_IC
        '
        Me.TextBox_IC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC.Location = New System.Drawing.Point(120, 40)
        Me.TextBox_IC.Name = "TextBox_IC"
        Me.TextBox_IC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC.TabIndex = 22
        Me.TextBox_IC.Text = "0"
        Me.TextBox_IC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.Label24)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PFA)
        Me.GroupBox_A.Controls.Add(Me.Label23)
        Me.GroupBox_A.Controls.Add(Me.TextBox_SA)
        Me.GroupBox_A.Controls.Add(Me.Label22)
        Me.GroupBox_A.Controls.Add(Me.TextBox_QA)
        Me.GroupBox_A.Controls.Add(Me.Label21)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PA)
        Me.GroupBox_A.Controls.Add(Me.Label1)
        Me.GroupBox_A.Controls.Add(Me.TextBox_VA)
        Me.GroupBox_A.Controls.Add(Me.Label2)
        Me.GroupBox_A.Controls.Add(Me.TextBox_IA)
        Me.GroupBox_A.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_A.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Size = New System.Drawing.Size(211, 196)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        Me.GroupBox_A.Text = "A相"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Honeydew
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.Location = New System.Drawing.Point(6, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 16)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "功率因数PFa："
        '
        'TextBox_PFA
        '
        Me.TextBox_PFA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA.Location = New System.Drawing.Point(126, 164)
        Me.TextBox_PFA.Name = "TextBox_PFA"
        Me.TextBox_PFA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA.TabIndex = 30
        Me.TextBox_PFA.Text = "0"
        Me.TextBox_PFA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label23.Location = New System.Drawing.Point(6, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "视在功率Sa："
        '
        'TextBox_SA
        '
        Me.TextBox_SA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA.Location = New System.Drawing.Point(126, 138)
        Me.TextBox_SA.Name = "TextBox_SA"
        Me.TextBox_SA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA.TabIndex = 28
        Me.TextBox_SA.Text = "0"
        Me.TextBox_SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        Me.Label22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label22.Location = New System.Drawing.Point(6, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "无功功率Qa："
        '
        'TextBox_QA
        '
        Me.TextBox_QA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA.Location = New System.Drawing.Point(126, 107)
        Me.TextBox_QA.Name = "TextBox_QA"
        Me.TextBox_QA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA.TabIndex = 26
        Me.TextBox_QA.Text = "0"
        Me.TextBox_QA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.Location = New System.Drawing.Point(6, 79)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "有功功率Pa："
        '
        'TextBox_PA
        '
        Me.TextBox_PA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA.Location = New System.Drawing.Point(126, 74)
        Me.TextBox_PA.Name = "TextBox_PA"
        Me.TextBox_PA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA.TabIndex = 24
        Me.TextBox_PA.Text = "0"
        Me.TextBox_PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "电压Vab："
        '
        'TextBox_VA
        '
        Me.TextBox_VA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA.Location = New System.Drawing.Point(126, 14)
        Me.TextBox_VA.Name = "TextBox_VA"
        Me.TextBox_VA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA.TabIndex = 8
        Me.TextBox_VA.Text = "0"
        Me.TextBox_VA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "电流Ia："
        '
        'TextBox_IA
        '
        Me.TextBox_IA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA.Location = New System.Drawing.Point(126, 45)
        Me.TextBox_IA.Name = "TextBox_IA"
        Me.TextBox_IA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA.TabIndex = 22
        Me.TextBox_IA.Text = "0"
        Me.TextBox_IA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(374, 218)
        Me.GroupBox_display.Name = "GroupBox_display"
        Me.GroupBox_display.Size = New System.Drawing.Size(83, 61)
        Me.GroupBox_display.TabIndex = 27
        Me.GroupBox_display.TabStop = False
        Me.GroupBox_display.Text = "显示"
        '
        'RadioButton_dt
        '
        Me.RadioButton_dt.AutoSize = True
        Me.RadioButton_dt.Checked = True
        Me.RadioButton_dt.Location = New System.Drawing.Point(16, 39)
        Me.RadioButton_dt.Name = "RadioButton_dt"
        Me.RadioButton_dt.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_dt.TabIndex = 23
        Me.RadioButton_dt.TabStop = True
        Me.RadioButton_dt.Text = "动态"
        Me.RadioButton_dt.UseVisualStyleBackColor = True
        '
        'RadioButton_jt
        '
        Me.RadioButton_jt.AutoSize = True
        Me.RadioButton_jt.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton_jt.Name = "RadioButton_jt"
        Me.RadioButton_jt.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_jt.TabIndex = 22
        Me.RadioButton_jt.Text = "静态"
        Me.RadioButton_jt.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(489, 358)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.RadioButton_PA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VA)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(614, 312)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 124)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "单路校准"
        '
        'RadioButton_PA
        '
        Me.RadioButton_PA.AutoSize = True
        Me.RadioButton_PA.Location = New System.Drawing.Point(6, 70)
        Me.RadioButton_PA.Name = "RadioButton_PA"
        Me.RadioButton_PA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PA.TabIndex = 30
        Me.RadioButton_PA.TabStop = True
        Me.RadioButton_PA.Text = "A路功率"
        Me.RadioButton_PA.UseVisualStyleBackColor = True
        '
        'RadioButton_PC
        '
        Me.RadioButton_PC.AutoSize = True
        Me.RadioButton_PC.Location = New System.Drawing.Point(152, 72)
        Me.RadioButton_PC.Name = "RadioButton_PC"
        Me.RadioButton_PC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PC.TabIndex = 29
        Me.RadioButton_PC.TabStop = True
        Me.RadioButton_PC.Text = "C路功率"
        Me.RadioButton_PC.UseVisualStyleBackColor = True
        '
        'RadioButton_PHA
        '
        Me.RadioButton_PHA.AutoSize = True
        Me.RadioButton_PHA.Location = New System.Drawing.Point(6, 96)
        Me.RadioButton_PHA.Name = "RadioButton_PHA"
        Me.RadioButton_PHA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHA.TabIndex = 27
        Me.RadioButton_PHA.TabStop = True
        Me.RadioButton_PHA.Text = "A路相位"
        Me.RadioButton_PHA.UseVisualStyleBackColor = True
        '
        'RadioButton_PHC
        '
        Me.RadioButton_PHC.AutoSize = True
        Me.RadioButton_PHC.Location = New System.Drawing.Point(152, 96)
        Me.RadioButton_PHC.Name = "RadioButton_PHC"
        Me.RadioButton_PHC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHC.TabIndex = 26
        Me.RadioButton_PHC.TabStop = True
        Me.RadioButton_PHC.Text = "C路相位"
        Me.RadioButton_PHC.UseVisualStyleBackColor = True
        '
        'RadioButton_IA
        '
        Me.RadioButton_IA.AutoSize = True
        Me.RadioButton_IA.Location = New System.Drawing.Point(6, 46)
        Me.RadioButton_IA.Name = "RadioButton_IA"
        Me.RadioButton_IA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IA.TabIndex = 24
        Me.RadioButton_IA.TabStop = True
        Me.RadioButton_IA.Text = "A路电流"
        Me.RadioButton_IA.UseVisualStyleBackColor = True
        '
        'RadioButton_IC
        '
        Me.RadioButton_IC.AutoSize = True
        Me.RadioButton_IC.Location = New System.Drawing.Point(152, 48)
        Me.RadioButton_IC.Name = "RadioButton_IC"
        Me.RadioButton_IC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IC.TabIndex = 23
        Me.RadioButton_IC.TabStop = True
        Me.RadioButton_IC.Text = "C路电流"
        Me.RadioButton_IC.UseVisualStyleBackColor = True
        '
        'RadioButton_VC
        '
        Me.RadioButton_VC.AutoSize = True
        Me.RadioButton_VC.Location = New System.Drawing.Point(152, 22)
        Me.RadioButton_VC.Name = "RadioButton_VC"
        Me.RadioButton_VC.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_VC.TabIndex = 20
        Me.RadioButton_VC.TabStop = True
        Me.RadioButton_VC.Text = "BC线电压"
        Me.RadioButton_VC.UseVisualStyleBackColor = True
        '
        'RadioButton_VA
        '
        Me.RadioButton_VA.AutoSize = True
        Me.RadioButton_VA.Checked = True
        Me.RadioButton_VA.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton_VA.Name = "RadioButton_VA"
        Me.RadioButton_VA.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_VA.TabIndex = 18
        Me.RadioButton_VA.TabStop = True
        Me.RadioButton_VA.Text = "AB线电压"
        Me.RadioButton_VA.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(469, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 61)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "发送周期："
        Me.GroupBox2.Visible = False
        '
        'CheckBox_sendtime
        '
        Me.CheckBox_sendtime.AutoSize = True
        Me.CheckBox_sendtime.Location = New System.Drawing.Point(11, 33)
        Me.CheckBox_sendtime.Name = "CheckBox_sendtime"
        Me.CheckBox_sendtime.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sendtime.TabIndex = 28
        Me.CheckBox_sendtime.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(96, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 26)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(54, 26)
        Me.TextBox_sendtime.TabIndex = 25
        Me.TextBox_sendtime.Text = "200"
        Me.TextBox_sendtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(8, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(489, 312)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(106, 23)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(379, 312)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(86, 23)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        '
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(127, 312)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(105, 23)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(6, 312)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(86, 23)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点校准"
        Me.Button_zero.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(94, 253)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 26)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_show)
        Me.TabControl1.Controls.Add(Me.TabPage_har)
        Me.TabControl1.Controls.Add(Me.TabPage_other)
        Me.TabControl1.Controls.Add(Me.TabPage_maxmin)
        Me.TabControl1.Controls.Add(Me.TabPage_com)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(925, 471)
        Me.TabControl1.TabIndex = 21
        '
        'AG3C_harmonic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(925, 476)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AG3C_harmonic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "三相三线组合变送器"
        Me.TabPage_com.ResumeLayout(False)
        Me.TabPage_com.PerformLayout()
        Me.TabPage_maxmin.ResumeLayout(False)
        Me.GroupBox_QC.ResumeLayout(False)
        Me.GroupBox_QC.PerformLayout()
        Me.GroupBox_QA.ResumeLayout(False)
        Me.GroupBox_QA.PerformLayout()
        Me.GroupBox_PC.ResumeLayout(False)
        Me.GroupBox_PC.PerformLayout()
        Me.GroupBox_PA.ResumeLayout(False)
        Me.GroupBox_PA.PerformLayout()
        Me.GroupBox_VC.ResumeLayout(False)
        Me.GroupBox_VC.PerformLayout()
        Me.GroupBox_F.ResumeLayout(False)
        Me.GroupBox_F.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_PF.ResumeLayout(False)
        Me.GroupBox_PF.PerformLayout()
        Me.GroupBox_S.ResumeLayout(False)
        Me.GroupBox_S.PerformLayout()
        Me.GroupBox_Q.ResumeLayout(False)
        Me.GroupBox_Q.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox_VA.ResumeLayout(False)
        Me.GroupBox_VA.PerformLayout()
        Me.GroupBox_P.ResumeLayout(False)
        Me.GroupBox_P.PerformLayout()
        Me.GroupBox_IC.ResumeLayout(False)
        Me.GroupBox_IC.PerformLayout()
        Me.GroupBox_IA.ResumeLayout(False)
        Me.GroupBox_IA.PerformLayout()
        Me.TabPage_other.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage_har.ResumeLayout(False)
        Me.GroupBox_har.ResumeLayout(False)
        Me.GroupBox_har.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage_show.ResumeLayout(False)
        Me.TabPage_show.PerformLayout()
        Me.GroupBox_ALL.ResumeLayout(False)
        Me.GroupBox_ALL.PerformLayout()
        Me.GroupBox_C.ResumeLayout(False)
        Me.GroupBox_C.PerformLayout()
        Me.GroupBox_A.ResumeLayout(False)
        Me.GroupBox_A.PerformLayout()
        Me.GroupBox_display.ResumeLayout(False)
        Me.GroupBox_display.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
