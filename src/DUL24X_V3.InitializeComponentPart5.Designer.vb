Partial Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'GroupBox_VI2
        '
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_minvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label10)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_maxvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label11)
        Me.GroupBox_VI2.Location = New System.Drawing.Point(199, 9)
        Me.GroupBox_VI2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI2.Name = "GroupBox_VI2"
        Me.GroupBox_VI2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI2.Size = New System.Drawing.Size(183, 170)
        Me.GroupBox_VI2.TabIndex = 31
        Me.GroupBox_VI2.TabStop = False
        Me.GroupBox_VI2.Text = "2路:"
        Me.GroupBox_VI2.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.TextBox9)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "A相电流"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(96, 130)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(92, 27)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Location = New System.Drawing.Point(8, 131)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 20)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "平均值："
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(96, 81)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(92, 27)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Location = New System.Drawing.Point(8, 84)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 20)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "最小值："
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(96, 39)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(92, 27)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(8, 39)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 20)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "最大值："
        '
        'TextBox_avgvi2
        '
        Me.TextBox_avgvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi2.Location = New System.Drawing.Point(83, 129)
        Me.TextBox_avgvi2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi2.Name = "TextBox_avgvi2"
        Me.TextBox_avgvi2.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi2.TabIndex = 13
        Me.TextBox_avgvi2.Text = "0"
        Me.TextBox_avgvi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Honeydew
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 131)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "平均值："
        '
        'TextBox_minvi2
        '
        Me.TextBox_minvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi2.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minvi2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi2.Name = "TextBox_minvi2"
        Me.TextBox_minvi2.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi2.TabIndex = 11
        Me.TextBox_minvi2.Text = "0"
        Me.TextBox_minvi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Honeydew
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 84)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 18)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "最小值："
        '
        'TextBox_maxvi2
        '
        Me.TextBox_maxvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi2.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxvi2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi2.Name = "TextBox_maxvi2"
        Me.TextBox_maxvi2.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi2.TabIndex = 9
        Me.TextBox_maxvi2.Text = "0"
        Me.TextBox_maxvi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Honeydew
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 39)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 18)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "最大值："
        '
        'GroupBox_VI1
        '
        Me.GroupBox_VI1.Controls.Add(Me.TextBox_avgvi1)
        Me.GroupBox_VI1.Controls.Add(Me.Label8)
        Me.GroupBox_VI1.Controls.Add(Me.TextBox_minvi1)
        Me.GroupBox_VI1.Controls.Add(Me.Label7)
        Me.GroupBox_VI1.Controls.Add(Me.TextBox_maxvi1)
        Me.GroupBox_VI1.Controls.Add(Me.Label6)
        Me.GroupBox_VI1.Location = New System.Drawing.Point(11, 9)
        Me.GroupBox_VI1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI1.Name = "GroupBox_VI1"
        Me.GroupBox_VI1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI1.Size = New System.Drawing.Size(176, 170)
        Me.GroupBox_VI1.TabIndex = 30
        Me.GroupBox_VI1.TabStop = False
        Me.GroupBox_VI1.Text = "1路:"
        Me.GroupBox_VI1.Visible = False
        '
        'TextBox_avgvi1
        '
        Me.TextBox_avgvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi1.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi1.Name = "TextBox_avgvi1"
        Me.TextBox_avgvi1.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi1.TabIndex = 13
        Me.TextBox_avgvi1.Text = "0"
        Me.TextBox_avgvi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Honeydew
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 131)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "平均值："
        '
        'TextBox_minvi1
        '
        Me.TextBox_minvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi1.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi1.Name = "TextBox_minvi1"
        Me.TextBox_minvi1.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi1.TabIndex = 11
        Me.TextBox_minvi1.Text = "0"
        Me.TextBox_minvi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Honeydew
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 84)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 18)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "最小值："
        '
        'TextBox_maxvi1
        '
        Me.TextBox_maxvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi1.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi1.Name = "TextBox_maxvi1"
        Me.TextBox_maxvi1.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi1.TabIndex = 9
        Me.TextBox_maxvi1.Text = "0"
        Me.TextBox_maxvi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Honeydew
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 39)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 18)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "最大值："
        '
        'TabPage_show
        '
        Me.TabPage_show.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_show.Controls.Add(Me.Button_range_i_zero)
        Me.TabPage_show.Controls.Add(Me.Button_fbl)
        Me.TabPage_show.Controls.Add(Me.Button_range_v_zero)
        Me.TabPage_show.Controls.Add(Me.TextBox_fbl)
        Me.TabPage_show.Controls.Add(Me.Label103)
        Me.TabPage_show.Controls.Add(Me.Button7)
        Me.TabPage_show.Controls.Add(Me.Button_range_zero)
        Me.TabPage_show.Controls.Add(Me.Button_CUT_ZERO)
        Me.TabPage_show.Controls.Add(Me.Button5)
        Me.TabPage_show.Controls.Add(Me.Button6)
        Me.TabPage_show.Controls.Add(Me.Button_IP_INIT)
        Me.TabPage_show.Controls.Add(Me.Button3)
        Me.TabPage_show.Controls.Add(Me.Button2)
        Me.TabPage_show.Controls.Add(Me.GroupBox11)
        Me.TabPage_show.Controls.Add(Me.Button_range)
        Me.TabPage_show.Controls.Add(Me.Label32)
        Me.TabPage_show.Controls.Add(Me.TextBox_irange)
        Me.TabPage_show.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage_show.Controls.Add(Me.TextBox_vrange)
        Me.TabPage_show.Controls.Add(Me.GroupBox_ALL)
        Me.TabPage_show.Controls.Add(Me.GroupBox_C)
        Me.TabPage_show.Controls.Add(Me.GroupBox_B)
        Me.TabPage_show.Controls.Add(Me.GroupBox_A)
        Me.TabPage_show.Controls.Add(Me.GroupBox_display)
        Me.TabPage_show.Controls.Add(Me.Button4)
        Me.TabPage_show.Controls.Add(Me.GroupBox2)
        Me.TabPage_show.Controls.Add(Me.Label4)
        Me.TabPage_show.Controls.Add(Me.Button_init)
        Me.TabPage_show.Controls.Add(Me.Button_hand_cal)
        Me.TabPage_show.Controls.Add(Me.Button_max)
        Me.TabPage_show.Controls.Add(Me.Button_zero)
        Me.TabPage_show.Controls.Add(Me.Button1)
        Me.TabPage_show.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage_show.Location = New System.Drawing.Point(4, 30)
        Me.TabPage_show.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage_show.Name = "TabPage_show"
        Me.TabPage_show.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage_show.Size = New System.Drawing.Size(1580, 701)
        Me.TabPage_show.TabIndex = 0
        Me.TabPage_show.Text = "显示"
        '
        'Button_fbl
        '
        Me.Button_fbl.BackColor = System.Drawing.Color.Honeydew
        Me.Button_fbl.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_fbl.Location = New System.Drawing.Point(817, 390)
        Me.Button_fbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_fbl.Name = "Button_fbl"
        Me.Button_fbl.Size = New System.Drawing.Size(128, 29)
        Me.Button_fbl.TabIndex = 59
        Me.Button_fbl.Text = "分辨率设置"
        Me.Button_fbl.UseVisualStyleBackColor = False
        '
        'TextBox_fbl
        '
        Me.TextBox_fbl.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fbl.Location = New System.Drawing.Point(547, 264)
        Me.TextBox_fbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_fbl.Name = "TextBox_fbl"
        Me.TextBox_fbl.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_fbl.TabIndex = 56
        Me.TextBox_fbl.Text = "10000"
        Me.TextBox_fbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Honeydew
        Me.Label103.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label103.Location = New System.Drawing.Point(457, 268)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(89, 20)
        Me.Label103.TabIndex = 57
        Me.Label103.Text = "分辨率："
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Honeydew
        Me.Button7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(954, 427)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(141, 29)
        Me.Button7.TabIndex = 52
        Me.Button7.Text = "4倍放大"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button_range_zero
        '
        Me.Button_range_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_range_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_range_zero.Location = New System.Drawing.Point(489, 427)
        Me.Button_range_zero.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_range_zero.Name = "Button_range_zero"
        Me.Button_range_zero.Size = New System.Drawing.Size(128, 29)
        Me.Button_range_zero.TabIndex = 51
        Me.Button_range_zero.Text = "量程零点"
        Me.Button_range_zero.UseVisualStyleBackColor = False
        '
        'Button_CUT_ZERO
        '
        Me.Button_CUT_ZERO.BackColor = System.Drawing.Color.Honeydew
        Me.Button_CUT_ZERO.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_CUT_ZERO.Location = New System.Drawing.Point(220, 318)
        Me.Button_CUT_ZERO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_CUT_ZERO.Name = "Button_CUT_ZERO"
        Me.Button_CUT_ZERO.Size = New System.Drawing.Size(128, 29)
        Me.Button_CUT_ZERO.TabIndex = 50
        Me.Button_CUT_ZERO.Text = "零点屏蔽"
        Me.Button_CUT_ZERO.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Honeydew
        Me.Button5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(798, 427)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(141, 29)
        Me.Button5.TabIndex = 48
        Me.Button5.Text = "2倍放大"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Honeydew
        Me.Button6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(641, 427)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(141, 29)
        Me.Button6.TabIndex = 47
        Me.Button6.Text = "1倍放大"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button_IP_INIT
        '
        Me.Button_IP_INIT.BackColor = System.Drawing.Color.Honeydew
        Me.Button_IP_INIT.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_IP_INIT.Location = New System.Drawing.Point(413, 318)
        Me.Button_IP_INIT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_IP_INIT.Name = "Button_IP_INIT"
        Me.Button_IP_INIT.Size = New System.Drawing.Size(171, 31)
        Me.Button_IP_INIT.TabIndex = 46
        Me.Button_IP_INIT.Text = "IP地址初始化"
        Me.Button_IP_INIT.UseVisualStyleBackColor = False
        Me.Button_IP_INIT.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Honeydew
        Me.Button3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(842, 462)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(271, 29)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "手动校准（额定值一半）"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Honeydew
        Me.Button2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(319, 390)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(175, 29)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "额定值输入校准"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label_vi29)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi29)
        Me.GroupBox11.Controls.Add(Me.Label_vi24)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi24)
        Me.GroupBox11.Controls.Add(Me.Label_vi19)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi19)
        Me.GroupBox11.Controls.Add(Me.Label_vi14)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi14)
        Me.GroupBox11.Controls.Add(Me.Label_vi4)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi4)
        Me.GroupBox11.Controls.Add(Me.Label_vi9)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi9)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Location = New System.Drawing.Point(640, 5)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(196, 245)
        Me.GroupBox11.TabIndex = 43
        Me.GroupBox11.TabStop = False
        '
        'Label_vi29
        '
        Me.Label_vi29.AutoSize = True
        Me.Label_vi29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi29.Location = New System.Drawing.Point(8, 206)
        Me.Label_vi29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi29.Name = "Label_vi29"
        Me.Label_vi29.Size = New System.Drawing.Size(69, 20)
        Me.Label_vi29.TabIndex = 29
        Me.Label_vi29.Text = "Vb10："
        Me.Label_vi29.Visible = False
        '
        'TextBox_vi29
        '
        Me.TextBox_vi29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi29.Location = New System.Drawing.Point(88, 206)
        Me.TextBox_vi29.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi29.Name = "TextBox_vi29"
        Me.TextBox_vi29.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi29.TabIndex = 30
        Me.TextBox_vi29.Text = "0"
        Me.TextBox_vi29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi29.Visible = False
        '
        'Label_vi24
        '
        Me.Label_vi24.AutoSize = True
        Me.Label_vi24.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi24.Location = New System.Drawing.Point(8, 171)
        Me.Label_vi24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi24.Name = "Label_vi24"
        Me.Label_vi24.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi24.TabIndex = 27
        Me.Label_vi24.Text = "Vc8："
        Me.Label_vi24.Visible = False
        '
        'TextBox_vi24
        '
        Me.TextBox_vi24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi24.Location = New System.Drawing.Point(88, 172)
        Me.TextBox_vi24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi24.Name = "TextBox_vi24"
        Me.TextBox_vi24.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi24.TabIndex = 28
        Me.TextBox_vi24.Text = "0"
        Me.TextBox_vi24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi24.Visible = False
        '
        'Label_vi19
        '
        Me.Label_vi19.AutoSize = True
        Me.Label_vi19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi19.Location = New System.Drawing.Point(8, 135)
        Me.Label_vi19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi19.Name = "Label_vi19"
        Me.Label_vi19.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi19.TabIndex = 25
        Me.Label_vi19.Text = "Va7："
        Me.Label_vi19.Visible = False
        '
        'TextBox_vi19
        '
        Me.TextBox_vi19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi19.Location = New System.Drawing.Point(88, 135)
        Me.TextBox_vi19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi19.Name = "TextBox_vi19"
        Me.TextBox_vi19.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi19.TabIndex = 26
        Me.TextBox_vi19.Text = "0"
        Me.TextBox_vi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi19.Visible = False
        '
        'Label_vi14
        '
        Me.Label_vi14.AutoSize = True
        Me.Label_vi14.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi14.Location = New System.Drawing.Point(8, 95)
        Me.Label_vi14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi14.Name = "Label_vi14"
        Me.Label_vi14.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi14.TabIndex = 23
        Me.Label_vi14.Text = "Vb5："
        Me.Label_vi14.Visible = False
        '
        'TextBox_vi14
        '
        Me.TextBox_vi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi14.Location = New System.Drawing.Point(88, 96)
        Me.TextBox_vi14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi14.Name = "TextBox_vi14"
        Me.TextBox_vi14.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi14.TabIndex = 24
        Me.TextBox_vi14.Text = "0"
        Me.TextBox_vi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi14.Visible = False
        '
        'Label_vi4
        '
        Me.Label_vi4.AutoSize = True
        Me.Label_vi4.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi4.Location = New System.Drawing.Point(7, 21)
        Me.Label_vi4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi4.Name = "Label_vi4"
        Me.Label_vi4.Size = New System.Drawing.Size(49, 20)
        Me.Label_vi4.TabIndex = 7
        Me.Label_vi4.Text = "Va2:"
        '
        'TextBox_vi4
        '
        Me.TextBox_vi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi4.Location = New System.Drawing.Point(88, 21)
        Me.TextBox_vi4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi4.Name = "TextBox_vi4"
        Me.TextBox_vi4.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi4.TabIndex = 8
        Me.TextBox_vi4.Text = "0"
        Me.TextBox_vi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_vi9
        '
        Me.Label_vi9.AutoSize = True
        Me.Label_vi9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi9.Location = New System.Drawing.Point(8, 55)
        Me.Label_vi9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi9.Name = "Label_vi9"
        Me.Label_vi9.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi9.TabIndex = 21
        Me.Label_vi9.Text = "Vc3："
        Me.Label_vi9.Visible = False
        '
        'TextBox_vi9
        '
        Me.TextBox_vi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi9.Location = New System.Drawing.Point(88, 55)
        Me.TextBox_vi9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi9.Name = "TextBox_vi9"
        Me.TextBox_vi9.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi9.TabIndex = 22
        Me.TextBox_vi9.Text = "0"
        Me.TextBox_vi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi9.Visible = False
        '
        'Button_range
        '
        Me.Button_range.BackColor = System.Drawing.Color.Honeydew
        Me.Button_range.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_range.Location = New System.Drawing.Point(652, 391)
        Me.Button_range.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_range.Name = "Button_range"
        Me.Button_range.Size = New System.Drawing.Size(128, 29)
        Me.Button_range.TabIndex = 42
        Me.Button_range.Text = "量程设置"
        Me.Button_range.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Honeydew
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(216, 268)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(119, 20)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电压量程2："
        Me.Label32.Visible = False
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(344, 264)
        Me.TextBox_irange.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_irange.Visible = False
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxRecieve.Location = New System.Drawing.Point(4, 426)
        Me.TextBoxRecieve.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(467, 118)
        Me.TextBoxRecieve.TabIndex = 10
        Me.TextBoxRecieve.Text = ""
        '
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(100, 264)
        Me.TextBox_vrange.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_ALL
        '
        Me.GroupBox_ALL.Controls.Add(Me.Label29)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKVAH)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi32)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi32)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi)
        Me.GroupBox_ALL.Controls.Add(Me.Button_phase)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi31)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi25)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi25)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi20)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi30)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi20)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi30)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi15)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi15)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi10)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi10)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi5)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi5)
        Me.GroupBox_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_ALL.Location = New System.Drawing.Point(864, 1)
        Me.GroupBox_ALL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_ALL.Name = "GroupBox_ALL"
        Me.GroupBox_ALL.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_ALL.Size = New System.Drawing.Size(224, 250)
        Me.GroupBox_ALL.TabIndex = 31
        Me.GroupBox_ALL.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(20, 321)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(149, 20)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "反向无功电能："
        Me.Label29.Visible = False
        '
        'TextBox_NKVAH
        '
        Me.TextBox_NKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKVAH.Location = New System.Drawing.Point(188, 320)
        Me.TextBox_NKVAH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_NKVAH.Name = "TextBox_NKVAH"
        Me.TextBox_NKVAH.Size = New System.Drawing.Size(156, 27)
        Me.TextBox_NKVAH.TabIndex = 40
        Me.TextBox_NKVAH.Text = "0"
        Me.TextBox_NKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_NKVAH.Visible = False
        '
        'Label_vi32
        '
        Me.Label_vi32.AutoSize = True
        Me.Label_vi32.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi32.Location = New System.Drawing.Point(20, 284)
        Me.Label_vi32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi32.Name = "Label_vi32"
        Me.Label_vi32.Size = New System.Drawing.Size(69, 20)
        Me.Label_vi32.TabIndex = 37
        Me.Label_vi32.Text = "32路："
        Me.Label_vi32.Visible = False
        '
        'TextBox_vi32
        '
        Me.TextBox_vi32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi32.Location = New System.Drawing.Point(100, 284)
        Me.TextBox_vi32.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi32.Name = "TextBox_vi32"
        Me.TextBox_vi32.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi32.TabIndex = 38
        Me.TextBox_vi32.Text = "0"
        Me.TextBox_vi32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi32.Visible = False
        '
        'Label_vi
        '
        Me.Label_vi.AutoSize = True
        Me.Label_vi.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi.Location = New System.Drawing.Point(20, 249)
        Me.Label_vi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi.Name = "Label_vi"
        Me.Label_vi.Size = New System.Drawing.Size(69, 20)
        Me.Label_vi.TabIndex = 35
        Me.Label_vi.Text = "31路："
        Me.Label_vi.Visible = False
        '
        'Button_phase
        '
        Me.Button_phase.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_phase.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_phase.Location = New System.Drawing.Point(207, 269)
        Me.Button_phase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_phase.Name = "Button_phase"
        Me.Button_phase.Size = New System.Drawing.Size(140, 29)
        Me.Button_phase.TabIndex = 34
        Me.Button_phase.Text = "相位校准"
        Me.Button_phase.UseVisualStyleBackColor = False
        Me.Button_phase.Visible = False
        '
        'TextBox_vi31
        '
        Me.TextBox_vi31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi31.Location = New System.Drawing.Point(100, 249)
        Me.TextBox_vi31.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi31.Name = "TextBox_vi31"
        Me.TextBox_vi31.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi31.TabIndex = 36
        Me.TextBox_vi31.Text = "0"
        Me.TextBox_vi31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi31.Visible = False
        '
        'Label_vi25
        '
        Me.Label_vi25.AutoSize = True
        Me.Label_vi25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi25.Location = New System.Drawing.Point(20, 176)
        Me.Label_vi25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi25.Name = "Label_vi25"
        Me.Label_vi25.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi25.TabIndex = 31
        Me.Label_vi25.Text = "Va9："
        Me.Label_vi25.Visible = False
        '
        'TextBox_vi25
        '
        Me.TextBox_vi25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi25.Location = New System.Drawing.Point(100, 176)
        Me.TextBox_vi25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi25.Name = "TextBox_vi25"
        Me.TextBox_vi25.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi25.TabIndex = 32
        Me.TextBox_vi25.Text = "0"
        Me.TextBox_vi25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi25.Visible = False
        '
        'Label_vi20
        '
        Me.Label_vi20.AutoSize = True
        Me.Label_vi20.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi20.Location = New System.Drawing.Point(20, 139)
        Me.Label_vi20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi20.Name = "Label_vi20"
        Me.Label_vi20.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi20.TabIndex = 29
        Me.Label_vi20.Text = "Vb7："
        Me.Label_vi20.Visible = False
        '
        'Label_vi30
        '
        Me.Label_vi30.AutoSize = True
        Me.Label_vi30.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi30.Location = New System.Drawing.Point(20, 210)
        Me.Label_vi30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi30.Name = "Label_vi30"
        Me.Label_vi30.Size = New System.Drawing.Size(69, 20)
        Me.Label_vi30.TabIndex = 33
        Me.Label_vi30.Text = "Vc10："
        Me.Label_vi30.Visible = False
        '
        'TextBox_vi20
        '
        Me.TextBox_vi20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi20.Location = New System.Drawing.Point(100, 139)
        Me.TextBox_vi20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi20.Name = "TextBox_vi20"
        Me.TextBox_vi20.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi20.TabIndex = 30
        Me.TextBox_vi20.Text = "0"
        Me.TextBox_vi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi20.Visible = False
        '
        'TextBox_vi30
        '
        Me.TextBox_vi30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi30.Location = New System.Drawing.Point(100, 210)
        Me.TextBox_vi30.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi30.Name = "TextBox_vi30"
        Me.TextBox_vi30.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi30.TabIndex = 34
        Me.TextBox_vi30.Text = "0"
        Me.TextBox_vi30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi30.Visible = False
        '
        'Label_vi15
        '
        Me.Label_vi15.AutoSize = True
        Me.Label_vi15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi15.Location = New System.Drawing.Point(20, 100)
        Me.Label_vi15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi15.Name = "Label_vi15"
        Me.Label_vi15.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi15.TabIndex = 27
        Me.Label_vi15.Text = "Vc5："
        Me.Label_vi15.Visible = False
        '
        'TextBox_vi15
        '
        Me.TextBox_vi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi15.Location = New System.Drawing.Point(100, 100)
        Me.TextBox_vi15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi15.Name = "TextBox_vi15"
        Me.TextBox_vi15.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi15.TabIndex = 28
        Me.TextBox_vi15.Text = "0"
        Me.TextBox_vi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi15.Visible = False
        '
        'Label_vi10
        '
        Me.Label_vi10.AutoSize = True
        Me.Label_vi10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi10.Location = New System.Drawing.Point(20, 65)
        Me.Label_vi10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi10.Name = "Label_vi10"
        Me.Label_vi10.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi10.TabIndex = 25
        Me.Label_vi10.Text = "Va4："
        Me.Label_vi10.Visible = False
    End Sub

End Class
