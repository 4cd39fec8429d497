Partial Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(8, 131)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 18)
        Me.Label64.TabIndex = 12
        Me.Label64.Text = "平均值："
        '
        'TextBox_minvi17
        '
        Me.TextBox_minvi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi17.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minvi17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi17.Name = "TextBox_minvi17"
        Me.TextBox_minvi17.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi17.TabIndex = 11
        Me.TextBox_minvi17.Text = "0"
        Me.TextBox_minvi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Honeydew
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(8, 84)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 18)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "最小值："
        '
        'TextBox_maxvi17
        '
        Me.TextBox_maxvi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi17.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxvi17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi17.Name = "TextBox_maxvi17"
        Me.TextBox_maxvi17.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi17.TabIndex = 9
        Me.TextBox_maxvi17.Text = "0"
        Me.TextBox_maxvi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Honeydew
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(8, 39)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 18)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "最大值："
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_en_calt_count)
        Me.GroupBox7.Controls.Add(Me.TextBox_calt_count)
        Me.GroupBox7.Location = New System.Drawing.Point(1363, 555)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(195, 66)
        Me.GroupBox7.TabIndex = 36
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采集次数"
        Me.GroupBox7.Visible = False
        '
        'CheckBox_en_calt_count
        '
        Me.CheckBox_en_calt_count.AutoSize = True
        Me.CheckBox_en_calt_count.Location = New System.Drawing.Point(11, 29)
        Me.CheckBox_en_calt_count.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox_en_calt_count.Name = "CheckBox_en_calt_count"
        Me.CheckBox_en_calt_count.Size = New System.Drawing.Size(71, 24)
        Me.CheckBox_en_calt_count.TabIndex = 17
        Me.CheckBox_en_calt_count.Text = "使能"
        Me.CheckBox_en_calt_count.UseVisualStyleBackColor = True
        '
        'TextBox_calt_count
        '
        Me.TextBox_calt_count.Location = New System.Drawing.Point(93, 20)
        Me.TextBox_calt_count.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_calt_count.Name = "TextBox_calt_count"
        Me.TextBox_calt_count.Size = New System.Drawing.Size(100, 30)
        Me.TextBox_calt_count.TabIndex = 0
        Me.TextBox_calt_count.Text = "1000"
        Me.TextBox_calt_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_VI16
        '
        Me.GroupBox_VI16.Controls.Add(Me.TextBox_avgvi16)
        Me.GroupBox_VI16.Controls.Add(Me.Label67)
        Me.GroupBox_VI16.Controls.Add(Me.TextBox_minvi16)
        Me.GroupBox_VI16.Controls.Add(Me.Label68)
        Me.GroupBox_VI16.Controls.Add(Me.TextBox_maxvi16)
        Me.GroupBox_VI16.Controls.Add(Me.Label69)
        Me.GroupBox_VI16.Location = New System.Drawing.Point(1377, 189)
        Me.GroupBox_VI16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI16.Name = "GroupBox_VI16"
        Me.GroupBox_VI16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI16.Size = New System.Drawing.Size(176, 176)
        Me.GroupBox_VI16.TabIndex = 41
        Me.GroupBox_VI16.TabStop = False
        Me.GroupBox_VI16.Text = "16路:"
        Me.GroupBox_VI16.Visible = False
        '
        'TextBox_avgvi16
        '
        Me.TextBox_avgvi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi16.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi16.Name = "TextBox_avgvi16"
        Me.TextBox_avgvi16.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi16.TabIndex = 13
        Me.TextBox_avgvi16.Text = "0"
        Me.TextBox_avgvi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Honeydew
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(8, 131)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(80, 18)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "平均值："
        '
        'TextBox_minvi16
        '
        Me.TextBox_minvi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi16.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi16.Name = "TextBox_minvi16"
        Me.TextBox_minvi16.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi16.TabIndex = 11
        Me.TextBox_minvi16.Text = "0"
        Me.TextBox_minvi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Honeydew
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(8, 84)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(80, 18)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "最小值："
        '
        'TextBox_maxvi16
        '
        Me.TextBox_maxvi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi16.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi16.Name = "TextBox_maxvi16"
        Me.TextBox_maxvi16.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi16.TabIndex = 9
        Me.TextBox_maxvi16.Text = "0"
        Me.TextBox_maxvi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Honeydew
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(8, 39)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(80, 18)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "最大值："
        '
        'GroupBox_VI15
        '
        Me.GroupBox_VI15.Controls.Add(Me.TextBox_avgvi15)
        Me.GroupBox_VI15.Controls.Add(Me.Label70)
        Me.GroupBox_VI15.Controls.Add(Me.TextBox_minvi15)
        Me.GroupBox_VI15.Controls.Add(Me.Label71)
        Me.GroupBox_VI15.Controls.Add(Me.TextBox_maxvi15)
        Me.GroupBox_VI15.Controls.Add(Me.Label72)
        Me.GroupBox_VI15.Location = New System.Drawing.Point(1181, 188)
        Me.GroupBox_VI15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI15.Name = "GroupBox_VI15"
        Me.GroupBox_VI15.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI15.Size = New System.Drawing.Size(181, 176)
        Me.GroupBox_VI15.TabIndex = 40
        Me.GroupBox_VI15.TabStop = False
        Me.GroupBox_VI15.Text = "15路:"
        Me.GroupBox_VI15.Visible = False
        '
        'TextBox_avgvi15
        '
        Me.TextBox_avgvi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi15.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi15.Name = "TextBox_avgvi15"
        Me.TextBox_avgvi15.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi15.TabIndex = 13
        Me.TextBox_avgvi15.Text = "0"
        Me.TextBox_avgvi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Honeydew
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(8, 131)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 18)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "平均值："
        '
        'TextBox_minvi15
        '
        Me.TextBox_minvi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi15.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi15.Name = "TextBox_minvi15"
        Me.TextBox_minvi15.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi15.TabIndex = 11
        Me.TextBox_minvi15.Text = "0"
        Me.TextBox_minvi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Honeydew
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(8, 84)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(80, 18)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "最小值："
        '
        'TextBox_maxvi15
        '
        Me.TextBox_maxvi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi15.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi15.Name = "TextBox_maxvi15"
        Me.TextBox_maxvi15.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi15.TabIndex = 9
        Me.TextBox_maxvi15.Text = "0"
        Me.TextBox_maxvi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Honeydew
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(8, 39)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 18)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "最大值："
        '
        'GroupBox_VI5
        '
        Me.GroupBox_VI5.Controls.Add(Me.GroupBox14)
        Me.GroupBox_VI5.Controls.Add(Me.TextBox_avgvi5)
        Me.GroupBox_VI5.Controls.Add(Me.Label39)
        Me.GroupBox_VI5.Controls.Add(Me.TextBox_minvi5)
        Me.GroupBox_VI5.Controls.Add(Me.Label40)
        Me.GroupBox_VI5.Controls.Add(Me.TextBox_maxvi5)
        Me.GroupBox_VI5.Controls.Add(Me.Label41)
        Me.GroupBox_VI5.Location = New System.Drawing.Point(784, 9)
        Me.GroupBox_VI5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI5.Name = "GroupBox_VI5"
        Me.GroupBox_VI5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI5.Size = New System.Drawing.Size(183, 170)
        Me.GroupBox_VI5.TabIndex = 35
        Me.GroupBox_VI5.TabStop = False
        Me.GroupBox_VI5.Text = "5路:"
        Me.GroupBox_VI5.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox4)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.TextBox5)
        Me.GroupBox14.Controls.Add(Me.Label37)
        Me.GroupBox14.Controls.Add(Me.TextBox6)
        Me.GroupBox14.Controls.Add(Me.Label38)
        Me.GroupBox14.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "A相电流"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(96, 130)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(92, 27)
        Me.TextBox4.TabIndex = 13
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label36.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label36.Location = New System.Drawing.Point(8, 131)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(89, 20)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "平均值："
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(96, 81)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(92, 27)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label37.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label37.Location = New System.Drawing.Point(8, 84)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(89, 20)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "最小值："
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(96, 39)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(92, 27)
        Me.TextBox6.TabIndex = 9
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label38.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label38.Location = New System.Drawing.Point(8, 39)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 20)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "最大值："
        '
        'TextBox_avgvi5
        '
        Me.TextBox_avgvi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi5.Location = New System.Drawing.Point(83, 129)
        Me.TextBox_avgvi5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi5.Name = "TextBox_avgvi5"
        Me.TextBox_avgvi5.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi5.TabIndex = 13
        Me.TextBox_avgvi5.Text = "0"
        Me.TextBox_avgvi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Honeydew
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(8, 131)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 18)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "平均值："
        '
        'TextBox_minvi5
        '
        Me.TextBox_minvi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi5.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minvi5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi5.Name = "TextBox_minvi5"
        Me.TextBox_minvi5.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi5.TabIndex = 11
        Me.TextBox_minvi5.Text = "0"
        Me.TextBox_minvi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Honeydew
        Me.Label40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(8, 84)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 18)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "最小值："
        '
        'TextBox_maxvi5
        '
        Me.TextBox_maxvi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi5.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxvi5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi5.Name = "TextBox_maxvi5"
        Me.TextBox_maxvi5.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi5.TabIndex = 9
        Me.TextBox_maxvi5.Text = "0"
        Me.TextBox_maxvi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Honeydew
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(8, 39)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 18)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "最大值："
        '
        'GroupBox_VI14
        '
        Me.GroupBox_VI14.Controls.Add(Me.GroupBox16)
        Me.GroupBox_VI14.Controls.Add(Me.TextBox_avgvi14)
        Me.GroupBox_VI14.Controls.Add(Me.Label76)
        Me.GroupBox_VI14.Controls.Add(Me.TextBox_minvi14)
        Me.GroupBox_VI14.Controls.Add(Me.Label77)
        Me.GroupBox_VI14.Controls.Add(Me.TextBox_maxvi14)
        Me.GroupBox_VI14.Controls.Add(Me.Label78)
        Me.GroupBox_VI14.Location = New System.Drawing.Point(983, 188)
        Me.GroupBox_VI14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI14.Name = "GroupBox_VI14"
        Me.GroupBox_VI14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI14.Size = New System.Drawing.Size(183, 176)
        Me.GroupBox_VI14.TabIndex = 39
        Me.GroupBox_VI14.TabStop = False
        Me.GroupBox_VI14.Text = "14路:"
        Me.GroupBox_VI14.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox22)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.TextBox23)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.TextBox24)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "A相电流"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(96, 130)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(92, 27)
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
        Me.Label73.Location = New System.Drawing.Point(8, 131)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(89, 20)
        Me.Label73.TabIndex = 12
        Me.Label73.Text = "平均值："
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(96, 81)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(92, 27)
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
        Me.Label74.Location = New System.Drawing.Point(8, 84)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(89, 20)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "最小值："
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(96, 39)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(92, 27)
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
        Me.Label75.Location = New System.Drawing.Point(8, 39)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(89, 20)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "最大值："
        '
        'TextBox_avgvi14
        '
        Me.TextBox_avgvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi14.Location = New System.Drawing.Point(83, 129)
        Me.TextBox_avgvi14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi14.Name = "TextBox_avgvi14"
        Me.TextBox_avgvi14.Size = New System.Drawing.Size(92, 27)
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
        Me.Label76.Location = New System.Drawing.Point(8, 131)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(80, 18)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "平均值："
        '
        'TextBox_minvi14
        '
        Me.TextBox_minvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi14.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minvi14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi14.Name = "TextBox_minvi14"
        Me.TextBox_minvi14.Size = New System.Drawing.Size(92, 27)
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
        Me.Label77.Location = New System.Drawing.Point(8, 84)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 18)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "最小值："
        '
        'TextBox_maxvi14
        '
        Me.TextBox_maxvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi14.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxvi14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi14.Name = "TextBox_maxvi14"
        Me.TextBox_maxvi14.Size = New System.Drawing.Size(92, 27)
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
        Me.Label78.Location = New System.Drawing.Point(8, 39)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI4.Location = New System.Drawing.Point(591, 9)
        Me.GroupBox_VI4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI4.Name = "GroupBox_VI4"
        Me.GroupBox_VI4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI4.Size = New System.Drawing.Size(176, 170)
        Me.GroupBox_VI4.TabIndex = 33
        Me.GroupBox_VI4.TabStop = False
        Me.GroupBox_VI4.Text = "4路:"
        Me.GroupBox_VI4.Visible = False
        '
        'TextBox_avgvi4
        '
        Me.TextBox_avgvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi4.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi4.Name = "TextBox_avgvi4"
        Me.TextBox_avgvi4.Size = New System.Drawing.Size(92, 27)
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
        Me.Label42.Location = New System.Drawing.Point(8, 131)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 18)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "平均值："
        '
        'TextBox_minvi4
        '
        Me.TextBox_minvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi4.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi4.Name = "TextBox_minvi4"
        Me.TextBox_minvi4.Size = New System.Drawing.Size(92, 27)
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
        Me.Label56.Location = New System.Drawing.Point(8, 84)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(80, 18)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "最小值："
        '
        'TextBox_maxvi4
        '
        Me.TextBox_maxvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi4.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi4.Name = "TextBox_maxvi4"
        Me.TextBox_maxvi4.Size = New System.Drawing.Size(92, 27)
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
        Me.Label57.Location = New System.Drawing.Point(8, 39)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI13.Location = New System.Drawing.Point(793, 185)
        Me.GroupBox_VI13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI13.Name = "GroupBox_VI13"
        Me.GroupBox_VI13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI13.Size = New System.Drawing.Size(176, 176)
        Me.GroupBox_VI13.TabIndex = 38
        Me.GroupBox_VI13.TabStop = False
        Me.GroupBox_VI13.Text = "13路:"
        Me.GroupBox_VI13.Visible = False
        '
        'TextBox_avgvi13
        '
        Me.TextBox_avgvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi13.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi13.Name = "TextBox_avgvi13"
        Me.TextBox_avgvi13.Size = New System.Drawing.Size(92, 27)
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
        Me.Label79.Location = New System.Drawing.Point(8, 131)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 18)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "平均值："
        '
        'TextBox_minvi13
        '
        Me.TextBox_minvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi13.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi13.Name = "TextBox_minvi13"
        Me.TextBox_minvi13.Size = New System.Drawing.Size(92, 27)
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
        Me.Label80.Location = New System.Drawing.Point(8, 84)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(80, 18)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "最小值："
        '
        'TextBox_maxvi13
        '
        Me.TextBox_maxvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi13.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi13.Name = "TextBox_maxvi13"
        Me.TextBox_maxvi13.Size = New System.Drawing.Size(92, 27)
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
        Me.Label81.Location = New System.Drawing.Point(8, 39)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI3.Location = New System.Drawing.Point(392, 9)
        Me.GroupBox_VI3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI3.Name = "GroupBox_VI3"
        Me.GroupBox_VI3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI3.Size = New System.Drawing.Size(181, 170)
        Me.GroupBox_VI3.TabIndex = 32
        Me.GroupBox_VI3.TabStop = False
        Me.GroupBox_VI3.Text = "3路:"
        Me.GroupBox_VI3.Visible = False
        '
        'TextBox_avgvi3
        '
        Me.TextBox_avgvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi3.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi3.Name = "TextBox_avgvi3"
        Me.TextBox_avgvi3.Size = New System.Drawing.Size(92, 27)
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
        Me.Label15.Location = New System.Drawing.Point(8, 131)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 18)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "平均值："
        '
        'TextBox_minvi3
        '
        Me.TextBox_minvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi3.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi3.Name = "TextBox_minvi3"
        Me.TextBox_minvi3.Size = New System.Drawing.Size(92, 27)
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
        Me.Label16.Location = New System.Drawing.Point(8, 84)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 18)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "最小值："
        '
        'TextBox_maxvi3
        '
        Me.TextBox_maxvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi3.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi3.Name = "TextBox_maxvi3"
        Me.TextBox_maxvi3.Size = New System.Drawing.Size(92, 27)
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
        Me.Label17.Location = New System.Drawing.Point(8, 39)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 18)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "最大值："
        '
        'Button_clr_zero
        '
        Me.Button_clr_zero.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_clr_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_clr_zero.Location = New System.Drawing.Point(1363, 629)
        Me.Button_clr_zero.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_clr_zero.Name = "Button_clr_zero"
        Me.Button_clr_zero.Size = New System.Drawing.Size(185, 29)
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

    End Sub

End Class
