Partial Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(6, 67)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "最小值："
        '
        'TextBox_maxf
        '
        Me.TextBox_maxf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxf.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxf.Name = "TextBox_maxf"
        Me.TextBox_maxf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxf.TabIndex = 9
        Me.TextBox_maxf.Text = "0"
        Me.TextBox_maxf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 31)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 14)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "最大值："
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_en_calt_count)
        Me.GroupBox7.Controls.Add(Me.TextBox_calt_count)
        Me.GroupBox7.Location = New System.Drawing.Point(711, 317)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(146, 53)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采集次数"
        Me.GroupBox7.Visible = False
        '
        'CheckBox_en_calt_count
        '
        Me.CheckBox_en_calt_count.AutoSize = True
        Me.CheckBox_en_calt_count.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox_en_calt_count.Name = "CheckBox_en_calt_count"
        Me.CheckBox_en_calt_count.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox_en_calt_count.TabIndex = 17
        Me.CheckBox_en_calt_count.Text = "使能"
        Me.CheckBox_en_calt_count.UseVisualStyleBackColor = True
        '
        'TextBox_calt_count
        '
        Me.TextBox_calt_count.Location = New System.Drawing.Point(70, 16)
        Me.TextBox_calt_count.Name = "TextBox_calt_count"
        Me.TextBox_calt_count.Size = New System.Drawing.Size(76, 26)
        Me.TextBox_calt_count.TabIndex = 0
        Me.TextBox_calt_count.Text = "100"
        Me.TextBox_calt_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_PF
        '
        Me.GroupBox_PF.Controls.Add(Me.TextBox_avgpf)
        Me.GroupBox_PF.Controls.Add(Me.Label67)
        Me.GroupBox_PF.Controls.Add(Me.TextBox_minpf)
        Me.GroupBox_PF.Controls.Add(Me.Label68)
        Me.GroupBox_PF.Controls.Add(Me.TextBox_maxpf)
        Me.GroupBox_PF.Controls.Add(Me.Label69)
        Me.GroupBox_PF.Location = New System.Drawing.Point(428, 295)
        Me.GroupBox_PF.Name = "GroupBox_PF"
        Me.GroupBox_PF.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_PF.TabIndex = 22
        Me.GroupBox_PF.TabStop = False
        Me.GroupBox_PF.Text = "功率因数:"
        '
        'TextBox_avgpf
        '
        Me.TextBox_avgpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpf.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpf.Name = "TextBox_avgpf"
        Me.TextBox_avgpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpf.TabIndex = 13
        Me.TextBox_avgpf.Text = "0"
        Me.TextBox_avgpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 105)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(63, 14)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "平均值："
        '
        'TextBox_minpf
        '
        Me.TextBox_minpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpf.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpf.Name = "TextBox_minpf"
        Me.TextBox_minpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpf.TabIndex = 11
        Me.TextBox_minpf.Text = "0"
        Me.TextBox_minpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(6, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 14)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "最小值："
        '
        'TextBox_maxpf
        '
        Me.TextBox_maxpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpf.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpf.Name = "TextBox_maxpf"
        Me.TextBox_maxpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpf.TabIndex = 9
        Me.TextBox_maxpf.Text = "0"
        Me.TextBox_maxpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_maxpf.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(6, 31)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(63, 14)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "最大值："
        '
        'GroupBox_S
        '
        Me.GroupBox_S.Controls.Add(Me.TextBox_avgs)
        Me.GroupBox_S.Controls.Add(Me.Label70)
        Me.GroupBox_S.Controls.Add(Me.TextBox_mins)
        Me.GroupBox_S.Controls.Add(Me.Label71)
        Me.GroupBox_S.Controls.Add(Me.TextBox_maxs)
        Me.GroupBox_S.Controls.Add(Me.Label72)
        Me.GroupBox_S.Location = New System.Drawing.Point(284, 295)
        Me.GroupBox_S.Name = "GroupBox_S"
        Me.GroupBox_S.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_S.TabIndex = 21
        Me.GroupBox_S.TabStop = False
        Me.GroupBox_S.Text = "视在功率:"
        Me.GroupBox_S.Visible = False
        '
        'TextBox_avgs
        '
        Me.TextBox_avgs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgs.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgs.Name = "TextBox_avgs"
        Me.TextBox_avgs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgs.TabIndex = 13
        Me.TextBox_avgs.Text = "0"
        Me.TextBox_avgs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(6, 105)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 14)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "平均值："
        '
        'TextBox_mins
        '
        Me.TextBox_mins.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_mins.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_mins.Name = "TextBox_mins"
        Me.TextBox_mins.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_mins.TabIndex = 11
        Me.TextBox_mins.Text = "0"
        Me.TextBox_mins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(6, 67)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 14)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "最小值："
        '
        'TextBox_maxs
        '
        Me.TextBox_maxs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxs.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxs.Name = "TextBox_maxs"
        Me.TextBox_maxs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxs.TabIndex = 9
        Me.TextBox_maxs.Text = "0"
        Me.TextBox_maxs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 31)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 14)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "最大值："
        '
        'GroupBox_Q
        '
        Me.GroupBox_Q.Controls.Add(Me.GroupBox16)
        Me.GroupBox_Q.Controls.Add(Me.TextBox_avgq)
        Me.GroupBox_Q.Controls.Add(Me.Label76)
        Me.GroupBox_Q.Controls.Add(Me.TextBox_minq)
        Me.GroupBox_Q.Controls.Add(Me.Label77)
        Me.GroupBox_Q.Controls.Add(Me.TextBox_maxq)
        Me.GroupBox_Q.Controls.Add(Me.Label78)
        Me.GroupBox_Q.Location = New System.Drawing.Point(140, 295)
        Me.GroupBox_Q.Name = "GroupBox_Q"
        Me.GroupBox_Q.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_Q.TabIndex = 20
        Me.GroupBox_Q.TabStop = False
        Me.GroupBox_Q.Text = "无功功率:"
        Me.GroupBox_Q.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox22)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.TextBox23)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.TextBox24)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "A相电流"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(72, 104)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox22.TabIndex = 13
        Me.TextBox22.Text = "0"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label73.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label73.Location = New System.Drawing.Point(6, 105)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(72, 16)
        Me.Label73.TabIndex = 12
        Me.Label73.Text = "平均值："
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(72, 66)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox23.TabIndex = 11
        Me.TextBox23.Text = "0"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label74.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label74.Location = New System.Drawing.Point(6, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(72, 16)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "最小值："
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(72, 30)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox24.TabIndex = 9
        Me.TextBox24.Text = "0"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label75.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label75.Location = New System.Drawing.Point(6, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 16)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "最大值："
        '
        'TextBox_avgq
        '
        Me.TextBox_avgq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgq.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgq.Name = "TextBox_avgq"
        Me.TextBox_avgq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgq.TabIndex = 13
        Me.TextBox_avgq.Text = "0"
        Me.TextBox_avgq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(6, 105)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 14)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "平均值："
        '
        'TextBox_minq
        '
        Me.TextBox_minq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minq.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minq.Name = "TextBox_minq"
        Me.TextBox_minq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minq.TabIndex = 11
        Me.TextBox_minq.Text = "0"
        Me.TextBox_minq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(6, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(63, 14)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "最小值："
        '
        'TextBox_maxq
        '
        Me.TextBox_maxq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxq.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxq.Name = "TextBox_maxq"
        Me.TextBox_maxq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxq.TabIndex = 9
        Me.TextBox_maxq.Text = "0"
        Me.TextBox_maxq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(6, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(63, 14)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "最大值："
        '
        'GroupBox_VA
        '
        Me.GroupBox_VA.Controls.Add(Me.TextBox_avgva)
        Me.GroupBox_VA.Controls.Add(Me.Label42)
        Me.GroupBox_VA.Controls.Add(Me.TextBox_minva)
        Me.GroupBox_VA.Controls.Add(Me.Label56)
        Me.GroupBox_VA.Controls.Add(Me.TextBox_maxva)
        Me.GroupBox_VA.Controls.Add(Me.Label57)
        Me.GroupBox_VA.Location = New System.Drawing.Point(437, 8)
        Me.GroupBox_VA.Name = "GroupBox_VA"
        Me.GroupBox_VA.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_VA.TabIndex = 16
        Me.GroupBox_VA.TabStop = False
        Me.GroupBox_VA.Text = "AB线电压:"
        Me.GroupBox_VA.Visible = False
        '
        'TextBox_avgva
        '
        Me.TextBox_avgva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgva.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgva.Name = "TextBox_avgva"
        Me.TextBox_avgva.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgva.TabIndex = 13
        Me.TextBox_avgva.Text = "0"
        Me.TextBox_avgva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 105)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 14)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "平均值："
        '
        'TextBox_minva
        '
        Me.TextBox_minva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minva.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minva.Name = "TextBox_minva"
        Me.TextBox_minva.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minva.TabIndex = 11
        Me.TextBox_minva.Text = "0"
        Me.TextBox_minva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "最小值："
        '
        'TextBox_maxva
        '
        Me.TextBox_maxva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxva.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxva.Name = "TextBox_maxva"
        Me.TextBox_maxva.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxva.TabIndex = 9
        Me.TextBox_maxva.Text = "0"
        Me.TextBox_maxva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 31)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "最大值："
        '
        'GroupBox_P
        '
        Me.GroupBox_P.Controls.Add(Me.TextBox_avgp)
        Me.GroupBox_P.Controls.Add(Me.Label79)
        Me.GroupBox_P.Controls.Add(Me.TextBox_minp)
        Me.GroupBox_P.Controls.Add(Me.Label80)
        Me.GroupBox_P.Controls.Add(Me.TextBox_maxp)
        Me.GroupBox_P.Controls.Add(Me.Label81)
        Me.GroupBox_P.Location = New System.Drawing.Point(3, 295)
        Me.GroupBox_P.Name = "GroupBox_P"
        Me.GroupBox_P.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_P.TabIndex = 19
        Me.GroupBox_P.TabStop = False
        Me.GroupBox_P.Text = "有功功率:"
        Me.GroupBox_P.Visible = False
        '
        'TextBox_avgp
        '
        Me.TextBox_avgp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgp.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgp.Name = "TextBox_avgp"
        Me.TextBox_avgp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgp.TabIndex = 13
        Me.TextBox_avgp.Text = "0"
        Me.TextBox_avgp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 105)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 14)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "平均值："
        '
        'TextBox_minp
        '
        Me.TextBox_minp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minp.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minp.Name = "TextBox_minp"
        Me.TextBox_minp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minp.TabIndex = 11
        Me.TextBox_minp.Text = "0"
        Me.TextBox_minp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 67)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 14)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "最小值："
        '
        'TextBox_maxp
        '
        Me.TextBox_maxp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxp.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxp.Name = "TextBox_maxp"
        Me.TextBox_maxp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxp.TabIndex = 9
        Me.TextBox_maxp.Text = "0"
        Me.TextBox_maxp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 31)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(63, 14)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "最大值："
        '
        'GroupBox_IC
        '
        Me.GroupBox_IC.Controls.Add(Me.TextBox_avgic)
        Me.GroupBox_IC.Controls.Add(Me.Label15)
        Me.GroupBox_IC.Controls.Add(Me.TextBox_minic)
        Me.GroupBox_IC.Controls.Add(Me.Label16)
        Me.GroupBox_IC.Controls.Add(Me.TextBox_maxic)
        Me.GroupBox_IC.Controls.Add(Me.Label17)
        Me.GroupBox_IC.Location = New System.Drawing.Point(289, 8)
        Me.GroupBox_IC.Name = "GroupBox_IC"
        Me.GroupBox_IC.Size = New System.Drawing.Size(136, 136)
        Me.GroupBox_IC.TabIndex = 15
        Me.GroupBox_IC.TabStop = False
        Me.GroupBox_IC.Text = "C相电流:"
        Me.GroupBox_IC.Visible = False
        '
        'TextBox_avgic
        '
        Me.TextBox_avgic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgic.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgic.Name = "TextBox_avgic"
        Me.TextBox_avgic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgic.TabIndex = 13
        Me.TextBox_avgic.Text = "0"
        Me.TextBox_avgic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "平均值："
        '
        'TextBox_minic
        '
        Me.TextBox_minic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minic.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minic.Name = "TextBox_minic"
        Me.TextBox_minic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minic.TabIndex = 11
        Me.TextBox_minic.Text = "0"
        Me.TextBox_minic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "最小值："
        '
        'TextBox_maxic
        '
        Me.TextBox_maxic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxic.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxic.Name = "TextBox_maxic"
        Me.TextBox_maxic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxic.TabIndex = 9
        Me.TextBox_maxic.Text = "0"
        Me.TextBox_maxic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(6, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "最大值："
        '
        'Button_clr_zero
        '
        Me.Button_clr_zero.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_clr_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_clr_zero.Location = New System.Drawing.Point(722, 393)
        Me.Button_clr_zero.Name = "Button_clr_zero"
        Me.Button_clr_zero.Size = New System.Drawing.Size(139, 23)
        Me.Button_clr_zero.TabIndex = 16
        Me.Button_clr_zero.Text = "清零所有数据"
        Me.Button_clr_zero.UseVisualStyleBackColor = False
        Me.Button_clr_zero.Visible = False
        '
        'GroupBox_IA
        '
        Me.GroupBox_IA.Controls.Add(Me.TextBox_avgia)
        Me.GroupBox_IA.Controls.Add(Me.Label8)
        Me.GroupBox_IA.Controls.Add(Me.TextBox_minia)
        Me.GroupBox_IA.Controls.Add(Me.Label7)
        Me.GroupBox_IA.Controls.Add(Me.TextBox_maxia)
        Me.GroupBox_IA.Controls.Add(Me.Label6)
        Me.GroupBox_IA.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox_IA.Name = "GroupBox_IA"
        Me.GroupBox_IA.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_IA.TabIndex = 0
        Me.GroupBox_IA.TabStop = False
        Me.GroupBox_IA.Text = "A相电流:"
        Me.GroupBox_IA.Visible = False
        '
        'TextBox_avgia
        '
        Me.TextBox_avgia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgia.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgia.Name = "TextBox_avgia"
        Me.TextBox_avgia.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgia.TabIndex = 13
        Me.TextBox_avgia.Text = "0"
        Me.TextBox_avgia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "平均值："
        '
        'TextBox_minia
        '
        Me.TextBox_minia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minia.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minia.Name = "TextBox_minia"
        Me.TextBox_minia.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minia.TabIndex = 11
        Me.TextBox_minia.Text = "0"
        Me.TextBox_minia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "最小值："
        '
        'TextBox_maxia
        '
        Me.TextBox_maxia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxia.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxia.Name = "TextBox_maxia"
        Me.TextBox_maxia.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxia.TabIndex = 9
        Me.TextBox_maxia.Text = "0"
        Me.TextBox_maxia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "最大值："
        '
        'TabPage_other
        '
        Me.TabPage_other.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_other.Controls.Add(Me.GroupBox22)
        Me.TabPage_other.Controls.Add(Me.GroupBox10)
        Me.TabPage_other.Controls.Add(Me.GroupBox9)
        Me.TabPage_other.Controls.Add(Me.GroupBox4)
        Me.TabPage_other.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_other.Name = "TabPage_other"
        Me.TabPage_other.Size = New System.Drawing.Size(917, 441)
        Me.TabPage_other.TabIndex = 4
        Me.TabPage_other.Text = "其他"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RadioButton_dt3)
        Me.GroupBox22.Controls.Add(Me.RadioButton_jt3)
        Me.GroupBox22.Location = New System.Drawing.Point(696, 153)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(87, 61)
        Me.GroupBox22.TabIndex = 95
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "显示"
        '
        'RadioButton_dt3
        '
        Me.RadioButton_dt3.AutoSize = True
        Me.RadioButton_dt3.Checked = True
        Me.RadioButton_dt3.Location = New System.Drawing.Point(16, 39)
        Me.RadioButton_dt3.Name = "RadioButton_dt3"
        Me.RadioButton_dt3.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_dt3.TabIndex = 23
        Me.RadioButton_dt3.TabStop = True
        Me.RadioButton_dt3.Text = "动态"
        Me.RadioButton_dt3.UseVisualStyleBackColor = True
        '
        'RadioButton_jt3
        '
        Me.RadioButton_jt3.AutoSize = True
        Me.RadioButton_jt3.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton_jt3.Name = "RadioButton_jt3"
        Me.RadioButton_jt3.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_jt3.TabIndex = 22
        Me.RadioButton_jt3.Text = "静态"
        Me.RadioButton_jt3.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label168)
        Me.GroupBox10.Controls.Add(Me.TextBox_fpf)
        Me.GroupBox10.Controls.Add(Me.Label169)
        Me.GroupBox10.Controls.Add(Me.TextBox_fs)
        Me.GroupBox10.Controls.Add(Me.Label170)
        Me.GroupBox10.Controls.Add(Me.TextBox_fq)
        Me.GroupBox10.Controls.Add(Me.Label171)
        Me.GroupBox10.Controls.Add(Me.TextBox_fp)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Location = New System.Drawing.Point(696, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(211, 141)
        Me.GroupBox10.TabIndex = 39
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "总和"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Honeydew
        Me.Label168.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label168.Location = New System.Drawing.Point(6, 103)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(120, 16)
        Me.Label168.TabIndex = 33
        Me.Label168.Text = "基波功率因素："
        '
        'TextBox_fpf
        '
        Me.TextBox_fpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fpf.Location = New System.Drawing.Point(132, 103)
        Me.TextBox_fpf.Name = "TextBox_fpf"
        Me.TextBox_fpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fpf.TabIndex = 34
        Me.TextBox_fpf.Text = "0"
        Me.TextBox_fpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Honeydew
        Me.Label169.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label169.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label169.Location = New System.Drawing.Point(6, 77)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(120, 16)
        Me.Label169.TabIndex = 31
        Me.Label169.Text = "基波视在功率："
        '
        'TextBox_fs
        '
        Me.TextBox_fs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fs.Location = New System.Drawing.Point(132, 77)
        Me.TextBox_fs.Name = "TextBox_fs"
        Me.TextBox_fs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fs.TabIndex = 32
        Me.TextBox_fs.Text = "0"
        Me.TextBox_fs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Honeydew
        Me.Label170.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label170.Location = New System.Drawing.Point(6, 48)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(120, 16)
        Me.Label170.TabIndex = 29
        Me.Label170.Text = "基波无功功率："
        '
        'TextBox_fq
        '
        Me.TextBox_fq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fq.Location = New System.Drawing.Point(132, 48)
        Me.TextBox_fq.Name = "TextBox_fq"
        Me.TextBox_fq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fq.TabIndex = 30
        Me.TextBox_fq.Text = "0"
        Me.TextBox_fq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Honeydew
        Me.Label171.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label171.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label171.Location = New System.Drawing.Point(6, 22)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(120, 16)
        Me.Label171.TabIndex = 27
        Me.Label171.Text = "基波有功功率："
        '
        'TextBox_fp
        '
        Me.TextBox_fp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fp.Location = New System.Drawing.Point(132, 22)
        Me.TextBox_fp.Name = "TextBox_fp"
        Me.TextBox_fp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fp.TabIndex = 28
        Me.TextBox_fp.Text = "0"
        Me.TextBox_fp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label156)
        Me.GroupBox9.Controls.Add(Me.TextBox_hic)
        Me.GroupBox9.Controls.Add(Me.Label157)
        Me.GroupBox9.Controls.Add(Me.TextBox_huc)
        Me.GroupBox9.Controls.Add(Me.Label158)
        Me.GroupBox9.Controls.Add(Me.TextBox_fpfc)
        Me.GroupBox9.Controls.Add(Me.Label159)
        Me.GroupBox9.Controls.Add(Me.TextBox_fsc)
        Me.GroupBox9.Controls.Add(Me.Label160)
        Me.GroupBox9.Controls.Add(Me.TextBox_fqc)
        Me.GroupBox9.Controls.Add(Me.Label161)
        Me.GroupBox9.Controls.Add(Me.TextBox_fpc)
        Me.GroupBox9.Controls.Add(Me.Label162)
        Me.GroupBox9.Controls.Add(Me.TextBox_fic)
        Me.GroupBox9.Controls.Add(Me.Label163)
        Me.GroupBox9.Controls.Add(Me.TextBox_fuc)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox9.Location = New System.Drawing.Point(468, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(211, 305)
        Me.GroupBox9.TabIndex = 30
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "BC相"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Honeydew
        Me.Label156.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label156.Location = New System.Drawing.Point(6, 225)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(88, 16)
        Me.Label156.TabIndex = 37
        Me.Label156.Text = "谐波电流："
        '
        'TextBox_hic
        '
        Me.TextBox_hic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_hic.Location = New System.Drawing.Point(132, 225)
        Me.TextBox_hic.Name = "TextBox_hic"
        Me.TextBox_hic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_hic.TabIndex = 38
        Me.TextBox_hic.Text = "0"
        Me.TextBox_hic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Honeydew
        Me.Label157.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label157.Location = New System.Drawing.Point(6, 199)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(88, 16)
        Me.Label157.TabIndex = 35
        Me.Label157.Text = "谐波电压："
        '
        'TextBox_huc
        '
        Me.TextBox_huc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_huc.Location = New System.Drawing.Point(132, 199)
        Me.TextBox_huc.Name = "TextBox_huc"
        Me.TextBox_huc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_huc.TabIndex = 36
        Me.TextBox_huc.Text = "0"
        Me.TextBox_huc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Honeydew
        Me.Label158.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label158.Location = New System.Drawing.Point(6, 170)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(120, 16)
        Me.Label158.TabIndex = 33
        Me.Label158.Text = "基波功率因素："
        '
        'TextBox_fpfc
        '
        Me.TextBox_fpfc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fpfc.Location = New System.Drawing.Point(132, 170)
        Me.TextBox_fpfc.Name = "TextBox_fpfc"
        Me.TextBox_fpfc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fpfc.TabIndex = 34
        Me.TextBox_fpfc.Text = "0"
        Me.TextBox_fpfc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Honeydew
        Me.Label159.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label159.Location = New System.Drawing.Point(6, 144)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(120, 16)
        Me.Label159.TabIndex = 31
        Me.Label159.Text = "基波视在功率："
        '
        'TextBox_fsc
        '
        Me.TextBox_fsc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fsc.Location = New System.Drawing.Point(132, 144)
        Me.TextBox_fsc.Name = "TextBox_fsc"
        Me.TextBox_fsc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fsc.TabIndex = 32
        Me.TextBox_fsc.Text = "0"
        Me.TextBox_fsc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Honeydew
        Me.Label160.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label160.Location = New System.Drawing.Point(6, 115)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(120, 16)
        Me.Label160.TabIndex = 29
        Me.Label160.Text = "基波无功功率："
        '
        'TextBox_fqc
        '
        Me.TextBox_fqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fqc.Location = New System.Drawing.Point(132, 115)
        Me.TextBox_fqc.Name = "TextBox_fqc"
        Me.TextBox_fqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fqc.TabIndex = 30
        Me.TextBox_fqc.Text = "0"
        Me.TextBox_fqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Honeydew
        Me.Label161.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label161.Location = New System.Drawing.Point(6, 89)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(120, 16)
        Me.Label161.TabIndex = 27
        Me.Label161.Text = "基波有功功率："
        '
        'TextBox_fpc
        '
        Me.TextBox_fpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fpc.Location = New System.Drawing.Point(132, 89)
        Me.TextBox_fpc.Name = "TextBox_fpc"
        Me.TextBox_fpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fpc.TabIndex = 28
        Me.TextBox_fpc.Text = "0"
        Me.TextBox_fpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Honeydew
        Me.Label162.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label162.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label162.Location = New System.Drawing.Point(6, 60)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(88, 16)
        Me.Label162.TabIndex = 25
        Me.Label162.Text = "基波电流："
        '
        'TextBox_fic
        '
        Me.TextBox_fic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fic.Location = New System.Drawing.Point(132, 58)
        Me.TextBox_fic.Name = "TextBox_fic"
        Me.TextBox_fic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fic.TabIndex = 26
        Me.TextBox_fic.Text = "0"
        Me.TextBox_fic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Honeydew
        Me.Label163.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label163.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label163.Location = New System.Drawing.Point(6, 29)
    End Sub

End Class
