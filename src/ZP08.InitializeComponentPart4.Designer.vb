Partial Class ZP08
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Me.TextBox23.Location = New System.Drawing.Point(72, 65)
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
        Me.TextBox24.Location = New System.Drawing.Point(72, 31)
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
        'TextBox_avgvi14
        '
        Me.TextBox_avgvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi14.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi14.Name = "TextBox_avgvi14"
        Me.TextBox_avgvi14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi14.TabIndex = 13
        Me.TextBox_avgvi14.Text = "0"
        Me.TextBox_avgvi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Honeydew
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(6, 105)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 14)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "平均值："
        '
        'TextBox_minvi14
        '
        Me.TextBox_minvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi14.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi14.Name = "TextBox_minvi14"
        Me.TextBox_minvi14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi14.TabIndex = 11
        Me.TextBox_minvi14.Text = "0"
        Me.TextBox_minvi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Honeydew
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(6, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(63, 14)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "最小值："
        '
        'TextBox_maxvi14
        '
        Me.TextBox_maxvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi14.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi14.Name = "TextBox_maxvi14"
        Me.TextBox_maxvi14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi14.TabIndex = 9
        Me.TextBox_maxvi14.Text = "0"
        Me.TextBox_maxvi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Honeydew
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(6, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(63, 14)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "最大值："
        '
        'GroupBox_VI4
        '
        Me.GroupBox_VI4.Controls.Add(Me.TextBox_avgvi4)
        Me.GroupBox_VI4.Controls.Add(Me.Label42)
        Me.GroupBox_VI4.Controls.Add(Me.TextBox_minvi4)
        Me.GroupBox_VI4.Controls.Add(Me.Label56)
        Me.GroupBox_VI4.Controls.Add(Me.TextBox_maxvi4)
        Me.GroupBox_VI4.Controls.Add(Me.Label57)
        Me.GroupBox_VI4.Location = New System.Drawing.Point(443, 7)
        Me.GroupBox_VI4.Name = "GroupBox_VI4"
        Me.GroupBox_VI4.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_VI4.TabIndex = 33
        Me.GroupBox_VI4.TabStop = False
        Me.GroupBox_VI4.Text = "V4:"
        Me.GroupBox_VI4.Visible = False
        '
        'TextBox_avgvi4
        '
        Me.TextBox_avgvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi4.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi4.Name = "TextBox_avgvi4"
        Me.TextBox_avgvi4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi4.TabIndex = 13
        Me.TextBox_avgvi4.Text = "0"
        Me.TextBox_avgvi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Honeydew
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 105)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 14)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "平均值："
        '
        'TextBox_minvi4
        '
        Me.TextBox_minvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi4.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi4.Name = "TextBox_minvi4"
        Me.TextBox_minvi4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi4.TabIndex = 11
        Me.TextBox_minvi4.Text = "0"
        Me.TextBox_minvi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Honeydew
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "最小值："
        '
        'TextBox_maxvi4
        '
        Me.TextBox_maxvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi4.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi4.Name = "TextBox_maxvi4"
        Me.TextBox_maxvi4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi4.TabIndex = 9
        Me.TextBox_maxvi4.Text = "0"
        Me.TextBox_maxvi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Honeydew
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 31)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "最大值："
        '
        'GroupBox_VI13
        '
        Me.GroupBox_VI13.Controls.Add(Me.TextBox_avgvi13)
        Me.GroupBox_VI13.Controls.Add(Me.Label79)
        Me.GroupBox_VI13.Controls.Add(Me.TextBox_minvi13)
        Me.GroupBox_VI13.Controls.Add(Me.Label80)
        Me.GroupBox_VI13.Controls.Add(Me.TextBox_maxvi13)
        Me.GroupBox_VI13.Controls.Add(Me.Label81)
        Me.GroupBox_VI13.Location = New System.Drawing.Point(595, 148)
        Me.GroupBox_VI13.Name = "GroupBox_VI13"
        Me.GroupBox_VI13.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_VI13.TabIndex = 38
        Me.GroupBox_VI13.TabStop = False
        Me.GroupBox_VI13.Text = "I5:"
        Me.GroupBox_VI13.Visible = False
        '
        'TextBox_avgvi13
        '
        Me.TextBox_avgvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi13.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi13.Name = "TextBox_avgvi13"
        Me.TextBox_avgvi13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi13.TabIndex = 13
        Me.TextBox_avgvi13.Text = "0"
        Me.TextBox_avgvi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Honeydew
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 105)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 14)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "平均值："
        '
        'TextBox_minvi13
        '
        Me.TextBox_minvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi13.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi13.Name = "TextBox_minvi13"
        Me.TextBox_minvi13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi13.TabIndex = 11
        Me.TextBox_minvi13.Text = "0"
        Me.TextBox_minvi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Honeydew
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 67)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 14)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "最小值："
        '
        'TextBox_maxvi13
        '
        Me.TextBox_maxvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi13.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi13.Name = "TextBox_maxvi13"
        Me.TextBox_maxvi13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi13.TabIndex = 9
        Me.TextBox_maxvi13.Text = "0"
        Me.TextBox_maxvi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Honeydew
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 31)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(63, 14)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "最大值："
        '
        'GroupBox_VI3
        '
        Me.GroupBox_VI3.Controls.Add(Me.TextBox_avgvi3)
        Me.GroupBox_VI3.Controls.Add(Me.Label15)
        Me.GroupBox_VI3.Controls.Add(Me.TextBox_minvi3)
        Me.GroupBox_VI3.Controls.Add(Me.Label16)
        Me.GroupBox_VI3.Controls.Add(Me.TextBox_maxvi3)
        Me.GroupBox_VI3.Controls.Add(Me.Label17)
        Me.GroupBox_VI3.Location = New System.Drawing.Point(294, 7)
        Me.GroupBox_VI3.Name = "GroupBox_VI3"
        Me.GroupBox_VI3.Size = New System.Drawing.Size(136, 136)
        Me.GroupBox_VI3.TabIndex = 32
        Me.GroupBox_VI3.TabStop = False
        Me.GroupBox_VI3.Text = "V3:"
        Me.GroupBox_VI3.Visible = False
        '
        'TextBox_avgvi3
        '
        Me.TextBox_avgvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi3.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi3.Name = "TextBox_avgvi3"
        Me.TextBox_avgvi3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi3.TabIndex = 13
        Me.TextBox_avgvi3.Text = "0"
        Me.TextBox_avgvi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Honeydew
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "平均值："
        '
        'TextBox_minvi3
        '
        Me.TextBox_minvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi3.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi3.Name = "TextBox_minvi3"
        Me.TextBox_minvi3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi3.TabIndex = 11
        Me.TextBox_minvi3.Text = "0"
        Me.TextBox_minvi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Honeydew
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "最小值："
        '
        'TextBox_maxvi3
        '
        Me.TextBox_maxvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi3.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi3.Name = "TextBox_maxvi3"
        Me.TextBox_maxvi3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi3.TabIndex = 9
        Me.TextBox_maxvi3.Text = "0"
        Me.TextBox_maxvi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Honeydew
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
        Me.Button_clr_zero.Location = New System.Drawing.Point(1022, 503)
        Me.Button_clr_zero.Name = "Button_clr_zero"
        Me.Button_clr_zero.Size = New System.Drawing.Size(139, 23)
        Me.Button_clr_zero.TabIndex = 34
        Me.Button_clr_zero.Text = "清零所有数据"
        Me.Button_clr_zero.UseVisualStyleBackColor = False
        Me.Button_clr_zero.Visible = False
        '
        'GroupBox_VI2
        '
        Me.GroupBox_VI2.Controls.Add(Me.GroupBox5)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_avgvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label9)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_minvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label10)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_maxvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label11)
        Me.GroupBox_VI2.Location = New System.Drawing.Point(149, 7)
        Me.GroupBox_VI2.Name = "GroupBox_VI2"
        Me.GroupBox_VI2.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_VI2.TabIndex = 31
        Me.GroupBox_VI2.TabStop = False
        Me.GroupBox_VI2.Text = "V2:"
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
        Me.GroupBox5.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "A相电流"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(72, 104)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(70, 23)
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
        Me.Label12.Location = New System.Drawing.Point(6, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "平均值："
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(72, 65)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(70, 23)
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
        Me.Label13.Location = New System.Drawing.Point(6, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "最小值："
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(72, 31)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 23)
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
        Me.Label14.Location = New System.Drawing.Point(6, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "最大值："
        '
        'TextBox_avgvi2
        '
        Me.TextBox_avgvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi2.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi2.Name = "TextBox_avgvi2"
        Me.TextBox_avgvi2.Size = New System.Drawing.Size(70, 23)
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
        Me.Label9.Location = New System.Drawing.Point(6, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "平均值："
        '
        'TextBox_minvi2
        '
        Me.TextBox_minvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi2.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi2.Name = "TextBox_minvi2"
        Me.TextBox_minvi2.Size = New System.Drawing.Size(70, 23)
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
        Me.Label10.Location = New System.Drawing.Point(6, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "最小值："
        '
        'TextBox_maxvi2
        '
        Me.TextBox_maxvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi2.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi2.Name = "TextBox_maxvi2"
        Me.TextBox_maxvi2.Size = New System.Drawing.Size(70, 23)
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
        Me.Label11.Location = New System.Drawing.Point(6, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 14)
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
        Me.GroupBox_VI1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox_VI1.Name = "GroupBox_VI1"
        Me.GroupBox_VI1.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_VI1.TabIndex = 30
        Me.GroupBox_VI1.TabStop = False
        Me.GroupBox_VI1.Text = "V1:"
        Me.GroupBox_VI1.Visible = False
        '
        'TextBox_avgvi1
        '
        Me.TextBox_avgvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi1.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi1.Name = "TextBox_avgvi1"
        Me.TextBox_avgvi1.Size = New System.Drawing.Size(70, 23)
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
        Me.Label8.Location = New System.Drawing.Point(6, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "平均值："
        '
        'TextBox_minvi1
        '
        Me.TextBox_minvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi1.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi1.Name = "TextBox_minvi1"
        Me.TextBox_minvi1.Size = New System.Drawing.Size(70, 23)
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
        Me.Label7.Location = New System.Drawing.Point(6, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "最小值："
        '
        'TextBox_maxvi1
        '
        Me.TextBox_maxvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi1.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi1.Name = "TextBox_maxvi1"
        Me.TextBox_maxvi1.Size = New System.Drawing.Size(70, 23)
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
        Me.Label6.Location = New System.Drawing.Point(6, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "最大值："
        '
        'TabPage_show
        '
        Me.TabPage_show.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_show.Controls.Add(Me.GroupBox10)
        Me.TabPage_show.Controls.Add(Me.GroupBox9)
        Me.TabPage_show.Controls.Add(Me.GroupBox11)
        Me.TabPage_show.Controls.Add(Me.GroupBox8)
        Me.TabPage_show.Controls.Add(Me.GroupBox4)
        Me.TabPage_show.Controls.Add(Me.GroupBox3)
        Me.TabPage_show.Controls.Add(Me.Button5)
        Me.TabPage_show.Controls.Add(Me.Button6)
        Me.TabPage_show.Controls.Add(Me.Button_IP_INIT)
        Me.TabPage_show.Controls.Add(Me.Button3)
        Me.TabPage_show.Controls.Add(Me.Button2)
        Me.TabPage_show.Controls.Add(Me.Button_range)
        Me.TabPage_show.Controls.Add(Me.Label32)
        Me.TabPage_show.Controls.Add(Me.TextBox_irange)
        Me.TabPage_show.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage_show.Controls.Add(Me.TextBox_vrange)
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
        Me.TabPage_show.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_show.Name = "TabPage_show"
        Me.TabPage_show.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_show.Size = New System.Drawing.Size(1183, 558)
        Me.TabPage_show.TabIndex = 0
        Me.TabPage_show.Text = "显示"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label145)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI8)
        Me.GroupBox10.Controls.Add(Me.Label146)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI7)
        Me.GroupBox10.Controls.Add(Me.Label148)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI6)
        Me.GroupBox10.Controls.Add(Me.Label149)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI5)
        Me.GroupBox10.Controls.Add(Me.Label150)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI4)
        Me.GroupBox10.Controls.Add(Me.Label151)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI3)
        Me.GroupBox10.Controls.Add(Me.Label152)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI2)
        Me.GroupBox10.Controls.Add(Me.Label156)
        Me.GroupBox10.Controls.Add(Me.TextBox_DI1)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(804, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(108, 226)
        Me.GroupBox10.TabIndex = 31
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "带符号"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(4, 202)
        Me.Label145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(23, 15)
        Me.Label145.TabIndex = 23
        Me.Label145.Text = "I8"
        '
        'TextBox_DI8
        '
        Me.TextBox_DI8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI8.Location = New System.Drawing.Point(33, 199)
        Me.TextBox_DI8.Name = "TextBox_DI8"
        Me.TextBox_DI8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI8.TabIndex = 22
        Me.TextBox_DI8.Text = "0"
        Me.TextBox_DI8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(4, 176)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(23, 15)
        Me.Label146.TabIndex = 21
        Me.Label146.Text = "I7"
        '
        'TextBox_DI7
        '
        Me.TextBox_DI7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI7.Location = New System.Drawing.Point(33, 174)
        Me.TextBox_DI7.Name = "TextBox_DI7"
        Me.TextBox_DI7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI7.TabIndex = 20
        Me.TextBox_DI7.Text = "0"
        Me.TextBox_DI7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(3, 149)
        Me.Label148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(23, 15)
        Me.Label148.TabIndex = 19
        Me.Label148.Text = "I6"
        '
        'TextBox_DI6
        '
        Me.TextBox_DI6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI6.Location = New System.Drawing.Point(33, 146)
        Me.TextBox_DI6.Name = "TextBox_DI6"
        Me.TextBox_DI6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI6.TabIndex = 18
        Me.TextBox_DI6.Text = "0"
        Me.TextBox_DI6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(4, 121)
        Me.Label149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(23, 15)
        Me.Label149.TabIndex = 17
        Me.Label149.Text = "I5"
        '
        'TextBox_DI5
        '
        Me.TextBox_DI5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI5.Location = New System.Drawing.Point(33, 118)
        Me.TextBox_DI5.Name = "TextBox_DI5"
        Me.TextBox_DI5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI5.TabIndex = 16
        Me.TextBox_DI5.Text = "0"
        Me.TextBox_DI5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(4, 95)
        Me.Label150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(23, 15)
        Me.Label150.TabIndex = 15
        Me.Label150.Text = "I4"
        '
        'TextBox_DI4
        '
        Me.TextBox_DI4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI4.Location = New System.Drawing.Point(33, 93)
        Me.TextBox_DI4.Name = "TextBox_DI4"
        Me.TextBox_DI4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI4.TabIndex = 14
        Me.TextBox_DI4.Text = "0"
        Me.TextBox_DI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(4, 68)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(23, 15)
        Me.Label151.TabIndex = 13
        Me.Label151.Text = "I3"
        '
        'TextBox_DI3
        '
        Me.TextBox_DI3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI3.Location = New System.Drawing.Point(33, 66)
        Me.TextBox_DI3.Name = "TextBox_DI3"
        Me.TextBox_DI3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI3.TabIndex = 12
        Me.TextBox_DI3.Text = "0"
        Me.TextBox_DI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(4, 42)
        Me.Label152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(23, 15)
        Me.Label152.TabIndex = 11
        Me.Label152.Text = "I2"
        '
        'TextBox_DI2
        '
        Me.TextBox_DI2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI2.Location = New System.Drawing.Point(33, 39)
        Me.TextBox_DI2.Name = "TextBox_DI2"
        Me.TextBox_DI2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI2.TabIndex = 10
        Me.TextBox_DI2.Text = "0"
        Me.TextBox_DI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(4, 16)
        Me.Label156.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(23, 15)
        Me.Label156.TabIndex = 9
        Me.Label156.Text = "I1"
        '
        'TextBox_DI1
        '
        Me.TextBox_DI1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DI1.Location = New System.Drawing.Point(33, 14)
        Me.TextBox_DI1.Name = "TextBox_DI1"
        Me.TextBox_DI1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DI1.TabIndex = 8
        Me.TextBox_DI1.Text = "0"
        Me.TextBox_DI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label134)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH8)
        Me.GroupBox9.Controls.Add(Me.Label137)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH7)
        Me.GroupBox9.Controls.Add(Me.Label138)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH6)
        Me.GroupBox9.Controls.Add(Me.Label139)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH5)
        Me.GroupBox9.Controls.Add(Me.Label140)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH4)
        Me.GroupBox9.Controls.Add(Me.Label142)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH3)
        Me.GroupBox9.Controls.Add(Me.Label143)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH2)
        Me.GroupBox9.Controls.Add(Me.Label144)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWH1)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox9.Location = New System.Drawing.Point(518, 1)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(164, 226)
        Me.GroupBox9.TabIndex = 50
        Me.GroupBox9.TabStop = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(4, 202)
        Me.Label134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(80, 16)
        Me.Label134.TabIndex = 23
        Me.Label134.Text = "反相电度8"
        '
        'TextBox_NKWH8
        '
        Me.TextBox_NKWH8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH8.Location = New System.Drawing.Point(89, 200)
        Me.TextBox_NKWH8.Name = "TextBox_NKWH8"
        Me.TextBox_NKWH8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH8.TabIndex = 22
        Me.TextBox_NKWH8.Text = "0"
        Me.TextBox_NKWH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(4, 176)
        Me.Label137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(80, 16)
        Me.Label137.TabIndex = 21
        Me.Label137.Text = "反相电度7"
        '
        'TextBox_NKWH7
        '
        Me.TextBox_NKWH7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH7.Location = New System.Drawing.Point(89, 174)
        Me.TextBox_NKWH7.Name = "TextBox_NKWH7"
        Me.TextBox_NKWH7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH7.TabIndex = 20
        Me.TextBox_NKWH7.Text = "0"
        Me.TextBox_NKWH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(3, 149)
        Me.Label138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(80, 16)
        Me.Label138.TabIndex = 19
        Me.Label138.Text = "反相电度6"
        '
        'TextBox_NKWH6
        '
        Me.TextBox_NKWH6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH6.Location = New System.Drawing.Point(89, 147)
        Me.TextBox_NKWH6.Name = "TextBox_NKWH6"
        Me.TextBox_NKWH6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH6.TabIndex = 18
        Me.TextBox_NKWH6.Text = "0"
        Me.TextBox_NKWH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(4, 121)
        Me.Label139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(80, 16)
        Me.Label139.TabIndex = 17
        Me.Label139.Text = "反相电度5"
        '
        'TextBox_NKWH5
        '
        Me.TextBox_NKWH5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH5.Location = New System.Drawing.Point(89, 119)
        Me.TextBox_NKWH5.Name = "TextBox_NKWH5"
        Me.TextBox_NKWH5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH5.TabIndex = 16
        Me.TextBox_NKWH5.Text = "0"
        Me.TextBox_NKWH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(4, 95)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(80, 16)
        Me.Label140.TabIndex = 15
        Me.Label140.Text = "反相电度4"
        '
        'TextBox_NKWH4
        '
        Me.TextBox_NKWH4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH4.Location = New System.Drawing.Point(89, 94)
        Me.TextBox_NKWH4.Name = "TextBox_NKWH4"
        Me.TextBox_NKWH4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH4.TabIndex = 14
        Me.TextBox_NKWH4.Text = "0"
        Me.TextBox_NKWH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(4, 68)
        Me.Label142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(80, 16)
        Me.Label142.TabIndex = 13
        Me.Label142.Text = "反相电度3"
        '
        'TextBox_NKWH3
        '
        Me.TextBox_NKWH3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH3.Location = New System.Drawing.Point(89, 66)
        Me.TextBox_NKWH3.Name = "TextBox_NKWH3"
        Me.TextBox_NKWH3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH3.TabIndex = 12
        Me.TextBox_NKWH3.Text = "0"
        Me.TextBox_NKWH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(4, 42)
        Me.Label143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(80, 16)
        Me.Label143.TabIndex = 11
        Me.Label143.Text = "反相电度2"
        '
        'TextBox_NKWH2
        '
        Me.TextBox_NKWH2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH2.Location = New System.Drawing.Point(89, 40)
        Me.TextBox_NKWH2.Name = "TextBox_NKWH2"
        Me.TextBox_NKWH2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH2.TabIndex = 10
        Me.TextBox_NKWH2.Text = "0"
        Me.TextBox_NKWH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(4, 16)
    End Sub

End Class
