Partial Class ZP08
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'TextBox_V1
        '
        Me.TextBox_V1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V1.TabIndex = 8
        Me.TextBox_V1.Text = "0"
        Me.TextBox_V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(427, 234)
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
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(610, 342)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(516, 234)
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
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(96, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 25)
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
        Me.Label4.Location = New System.Drawing.Point(9, 241)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(471, 312)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(106, 23)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.Color.Honeydew
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(374, 312)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(86, 23)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        '
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.Color.Honeydew
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(119, 311)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(105, 23)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(6, 312)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(86, 23)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点"
        Me.Button_zero.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Honeydew
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 25)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_show)
        Me.TabControl1.Controls.Add(Me.TabPage_F)
        Me.TabControl1.Controls.Add(Me.TabPage_maxmin)
        Me.TabControl1.Controls.Add(Me.TabPage_com)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1191, 588)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage_F
        '
        Me.TabPage_F.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_F.Controls.Add(Me.GroupBox28)
        Me.TabPage_F.Controls.Add(Me.GroupBox26)
        Me.TabPage_F.Controls.Add(Me.GroupBox24)
        Me.TabPage_F.Controls.Add(Me.GroupBox22)
        Me.TabPage_F.Controls.Add(Me.GroupBox21)
        Me.TabPage_F.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_F.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_F.Name = "TabPage_F"
        Me.TabPage_F.Size = New System.Drawing.Size(1183, 558)
        Me.TabPage_F.TabIndex = 3
        Me.TabPage_F.Text = "频率"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label180)
        Me.GroupBox28.Controls.Add(Me.TextBox101)
        Me.GroupBox28.Controls.Add(Me.Label181)
        Me.GroupBox28.Controls.Add(Me.Button20)
        Me.GroupBox28.Controls.Add(Me.TextBox102)
        Me.GroupBox28.Controls.Add(Me.Label182)
        Me.GroupBox28.Controls.Add(Me.TextBox103)
        Me.GroupBox28.Controls.Add(Me.Label_F20)
        Me.GroupBox28.Controls.Add(Me.Label184)
        Me.GroupBox28.Controls.Add(Me.TextBox_F20)
        Me.GroupBox28.Controls.Add(Me.TextBox105)
        Me.GroupBox28.Controls.Add(Me.Label_F15)
        Me.GroupBox28.Controls.Add(Me.TextBox_F15)
        Me.GroupBox28.Controls.Add(Me.Label_F10)
        Me.GroupBox28.Controls.Add(Me.TextBox_F10)
        Me.GroupBox28.Controls.Add(Me.Label_F5)
        Me.GroupBox28.Controls.Add(Me.TextBox_F5)
        Me.GroupBox28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox28.Location = New System.Drawing.Point(668, 2)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(266, 257)
        Me.GroupBox28.TabIndex = 45
        Me.GroupBox28.TabStop = False
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Honeydew
        Me.Label180.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label180.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label180.Location = New System.Drawing.Point(15, 227)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(56, 16)
        Me.Label180.TabIndex = 37
        Me.Label180.Text = "32路："
        Me.Label180.Visible = False
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(75, 227)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(70, 23)
        Me.TextBox101.TabIndex = 38
        Me.TextBox101.Text = "0"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox101.Visible = False
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Honeydew
        Me.Label181.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label181.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label181.Location = New System.Drawing.Point(15, 199)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(56, 16)
        Me.Label181.TabIndex = 35
        Me.Label181.Text = "31路："
        Me.Label181.Visible = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.Location = New System.Drawing.Point(155, 215)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(105, 23)
        Me.Button20.TabIndex = 34
        Me.Button20.Text = "相位校准"
        Me.Button20.UseVisualStyleBackColor = False
        Me.Button20.Visible = False
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(75, 199)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(70, 23)
        Me.TextBox102.TabIndex = 36
        Me.TextBox102.Text = "0"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox102.Visible = False
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Honeydew
        Me.Label182.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label182.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label182.Location = New System.Drawing.Point(15, 141)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(48, 16)
        Me.Label182.TabIndex = 31
        Me.Label182.Text = "Va9："
        Me.Label182.Visible = False
        '
        'TextBox103
        '
        Me.TextBox103.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(75, 141)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(70, 23)
        Me.TextBox103.TabIndex = 32
        Me.TextBox103.Text = "0"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox103.Visible = False
        '
        'Label_F20
        '
        Me.Label_F20.AutoSize = True
        Me.Label_F20.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F20.Location = New System.Drawing.Point(15, 111)
        Me.Label_F20.Name = "Label_F20"
        Me.Label_F20.Size = New System.Drawing.Size(48, 16)
        Me.Label_F20.TabIndex = 29
        Me.Label_F20.Text = "F20："
        Me.Label_F20.Visible = False
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Honeydew
        Me.Label184.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label184.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label184.Location = New System.Drawing.Point(15, 168)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(56, 16)
        Me.Label184.TabIndex = 33
        Me.Label184.Text = "Vc10："
        Me.Label184.Visible = False
        '
        'TextBox_F20
        '
        Me.TextBox_F20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F20.Location = New System.Drawing.Point(75, 111)
        Me.TextBox_F20.Name = "TextBox_F20"
        Me.TextBox_F20.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F20.TabIndex = 30
        Me.TextBox_F20.Text = "0"
        Me.TextBox_F20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F20.Visible = False
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(75, 168)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(70, 23)
        Me.TextBox105.TabIndex = 34
        Me.TextBox105.Text = "0"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox105.Visible = False
        '
        'Label_F15
        '
        Me.Label_F15.AutoSize = True
        Me.Label_F15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F15.Location = New System.Drawing.Point(15, 80)
        Me.Label_F15.Name = "Label_F15"
        Me.Label_F15.Size = New System.Drawing.Size(48, 16)
        Me.Label_F15.TabIndex = 27
        Me.Label_F15.Text = "F15："
        Me.Label_F15.Visible = False
        '
        'TextBox_F15
        '
        Me.TextBox_F15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F15.Location = New System.Drawing.Point(75, 80)
        Me.TextBox_F15.Name = "TextBox_F15"
        Me.TextBox_F15.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F15.TabIndex = 28
        Me.TextBox_F15.Text = "0"
        Me.TextBox_F15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F15.Visible = False
        '
        'Label_F10
        '
        Me.Label_F10.AutoSize = True
        Me.Label_F10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F10.Location = New System.Drawing.Point(15, 52)
        Me.Label_F10.Name = "Label_F10"
        Me.Label_F10.Size = New System.Drawing.Size(48, 16)
        Me.Label_F10.TabIndex = 25
        Me.Label_F10.Text = "F10："
        Me.Label_F10.Visible = False
        '
        'TextBox_F10
        '
        Me.TextBox_F10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F10.Location = New System.Drawing.Point(75, 47)
        Me.TextBox_F10.Name = "TextBox_F10"
        Me.TextBox_F10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F10.TabIndex = 26
        Me.TextBox_F10.Text = "0"
        Me.TextBox_F10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F10.Visible = False
        '
        'Label_F5
        '
        Me.Label_F5.AutoSize = True
        Me.Label_F5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F5.Location = New System.Drawing.Point(15, 20)
        Me.Label_F5.Name = "Label_F5"
        Me.Label_F5.Size = New System.Drawing.Size(40, 16)
        Me.Label_F5.TabIndex = 23
        Me.Label_F5.Text = "F5："
        Me.Label_F5.Visible = False
        '
        'TextBox_F5
        '
        Me.TextBox_F5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F5.Location = New System.Drawing.Point(75, 20)
        Me.TextBox_F5.Name = "TextBox_F5"
        Me.TextBox_F5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F5.TabIndex = 24
        Me.TextBox_F5.Text = "0"
        Me.TextBox_F5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F5.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label161)
        Me.GroupBox26.Controls.Add(Me.TextBox94)
        Me.GroupBox26.Controls.Add(Me.Label_F24)
        Me.GroupBox26.Controls.Add(Me.TextBox_F24)
        Me.GroupBox26.Controls.Add(Me.Label_F19)
        Me.GroupBox26.Controls.Add(Me.TextBox_F19)
        Me.GroupBox26.Controls.Add(Me.Label_F14)
        Me.GroupBox26.Controls.Add(Me.TextBox_F14)
        Me.GroupBox26.Controls.Add(Me.Label_F4)
        Me.GroupBox26.Controls.Add(Me.TextBox_F4)
        Me.GroupBox26.Controls.Add(Me.Label_F9)
        Me.GroupBox26.Controls.Add(Me.TextBox_F9)
        Me.GroupBox26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox26.Location = New System.Drawing.Point(502, 3)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(147, 196)
        Me.GroupBox26.TabIndex = 44
        Me.GroupBox26.TabStop = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Honeydew
        Me.Label161.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label161.Location = New System.Drawing.Point(6, 165)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(56, 16)
        Me.Label161.TabIndex = 29
        Me.Label161.Text = "Vb10："
        Me.Label161.Visible = False
        '
        'TextBox94
        '
        Me.TextBox94.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(66, 165)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(70, 23)
        Me.TextBox94.TabIndex = 30
        Me.TextBox94.Text = "0"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox94.Visible = False
        '
        'Label_F24
        '
        Me.Label_F24.AutoSize = True
        Me.Label_F24.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F24.Location = New System.Drawing.Point(6, 137)
        Me.Label_F24.Name = "Label_F24"
        Me.Label_F24.Size = New System.Drawing.Size(48, 16)
        Me.Label_F24.TabIndex = 27
        Me.Label_F24.Text = "F24："
        Me.Label_F24.Visible = False
        '
        'TextBox_F24
        '
        Me.TextBox_F24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F24.Location = New System.Drawing.Point(66, 138)
        Me.TextBox_F24.Name = "TextBox_F24"
        Me.TextBox_F24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F24.TabIndex = 28
        Me.TextBox_F24.Text = "0"
        Me.TextBox_F24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F24.Visible = False
        '
        'Label_F19
        '
        Me.Label_F19.AutoSize = True
        Me.Label_F19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F19.Location = New System.Drawing.Point(6, 108)
        Me.Label_F19.Name = "Label_F19"
        Me.Label_F19.Size = New System.Drawing.Size(48, 16)
        Me.Label_F19.TabIndex = 25
        Me.Label_F19.Text = "F19："
        Me.Label_F19.Visible = False
        '
        'TextBox_F19
        '
        Me.TextBox_F19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F19.Location = New System.Drawing.Point(66, 108)
        Me.TextBox_F19.Name = "TextBox_F19"
        Me.TextBox_F19.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F19.TabIndex = 26
        Me.TextBox_F19.Text = "0"
        Me.TextBox_F19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F19.Visible = False
        '
        'Label_F14
        '
        Me.Label_F14.AutoSize = True
        Me.Label_F14.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F14.Location = New System.Drawing.Point(6, 76)
        Me.Label_F14.Name = "Label_F14"
        Me.Label_F14.Size = New System.Drawing.Size(48, 16)
        Me.Label_F14.TabIndex = 23
        Me.Label_F14.Text = "F14："
        Me.Label_F14.Visible = False
        '
        'TextBox_F14
        '
        Me.TextBox_F14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F14.Location = New System.Drawing.Point(66, 77)
        Me.TextBox_F14.Name = "TextBox_F14"
        Me.TextBox_F14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F14.TabIndex = 24
        Me.TextBox_F14.Text = "0"
        Me.TextBox_F14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F14.Visible = False
        '
        'Label_F4
        '
        Me.Label_F4.AutoSize = True
        Me.Label_F4.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F4.Location = New System.Drawing.Point(5, 17)
        Me.Label_F4.Name = "Label_F4"
        Me.Label_F4.Size = New System.Drawing.Size(32, 16)
        Me.Label_F4.TabIndex = 7
        Me.Label_F4.Text = "F4:"
        '
        'TextBox_F4
        '
        Me.TextBox_F4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F4.Location = New System.Drawing.Point(66, 17)
        Me.TextBox_F4.Name = "TextBox_F4"
        Me.TextBox_F4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F4.TabIndex = 8
        Me.TextBox_F4.Text = "0"
        Me.TextBox_F4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_F9
        '
        Me.Label_F9.AutoSize = True
        Me.Label_F9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F9.Location = New System.Drawing.Point(6, 44)
        Me.Label_F9.Name = "Label_F9"
        Me.Label_F9.Size = New System.Drawing.Size(40, 16)
        Me.Label_F9.TabIndex = 21
        Me.Label_F9.Text = "F9："
        Me.Label_F9.Visible = False
        '
        'TextBox_F9
        '
        Me.TextBox_F9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F9.Location = New System.Drawing.Point(66, 44)
        Me.TextBox_F9.Name = "TextBox_F9"
        Me.TextBox_F9.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F9.TabIndex = 22
        Me.TextBox_F9.Text = "0"
        Me.TextBox_F9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F9.Visible = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label153)
        Me.GroupBox24.Controls.Add(Me.TextBox88)
        Me.GroupBox24.Controls.Add(Me.Label_F23)
        Me.GroupBox24.Controls.Add(Me.TextBox_F23)
        Me.GroupBox24.Controls.Add(Me.Label_F18)
        Me.GroupBox24.Controls.Add(Me.TextBox_F18)
        Me.GroupBox24.Controls.Add(Me.Label_F13)
        Me.GroupBox24.Controls.Add(Me.TextBox_F13)
        Me.GroupBox24.Controls.Add(Me.Label_F3)
        Me.GroupBox24.Controls.Add(Me.TextBox_F3)
        Me.GroupBox24.Controls.Add(Me.Label_F8)
        Me.GroupBox24.Controls.Add(Me.TextBox_F8)
        Me.GroupBox24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox24.Location = New System.Drawing.Point(336, 3)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(147, 196)
        Me.GroupBox24.TabIndex = 31
        Me.GroupBox24.TabStop = False
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Honeydew
        Me.Label153.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label153.Location = New System.Drawing.Point(5, 168)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(56, 16)
        Me.Label153.TabIndex = 29
        Me.Label153.Text = "Va10："
        Me.Label153.Visible = False
        '
        'TextBox88
        '
        Me.TextBox88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(66, 168)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(70, 23)
        Me.TextBox88.TabIndex = 30
        Me.TextBox88.Text = "0"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox88.Visible = False
        '
        'Label_F23
        '
        Me.Label_F23.AutoSize = True
        Me.Label_F23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F23.Location = New System.Drawing.Point(6, 141)
        Me.Label_F23.Name = "Label_F23"
        Me.Label_F23.Size = New System.Drawing.Size(48, 16)
        Me.Label_F23.TabIndex = 27
        Me.Label_F23.Text = "F23："
        Me.Label_F23.Visible = False
        '
        'TextBox_F23
        '
        Me.TextBox_F23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F23.Location = New System.Drawing.Point(66, 141)
        Me.TextBox_F23.Name = "TextBox_F23"
        Me.TextBox_F23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F23.TabIndex = 28
        Me.TextBox_F23.Text = "0"
        Me.TextBox_F23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F23.Visible = False
        '
        'Label_F18
        '
        Me.Label_F18.AutoSize = True
        Me.Label_F18.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F18.Location = New System.Drawing.Point(6, 111)
        Me.Label_F18.Name = "Label_F18"
        Me.Label_F18.Size = New System.Drawing.Size(48, 16)
        Me.Label_F18.TabIndex = 25
        Me.Label_F18.Text = "F18："
        Me.Label_F18.Visible = False
        '
        'TextBox_F18
        '
        Me.TextBox_F18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F18.Location = New System.Drawing.Point(66, 111)
        Me.TextBox_F18.Name = "TextBox_F18"
        Me.TextBox_F18.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F18.TabIndex = 26
        Me.TextBox_F18.Text = "0"
        Me.TextBox_F18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F18.Visible = False
        '
        'Label_F13
        '
        Me.Label_F13.AutoSize = True
        Me.Label_F13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F13.Location = New System.Drawing.Point(6, 80)
        Me.Label_F13.Name = "Label_F13"
        Me.Label_F13.Size = New System.Drawing.Size(48, 16)
        Me.Label_F13.TabIndex = 23
        Me.Label_F13.Text = "F13："
        Me.Label_F13.Visible = False
        '
        'TextBox_F13
        '
        Me.TextBox_F13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F13.Location = New System.Drawing.Point(66, 80)
        Me.TextBox_F13.Name = "TextBox_F13"
        Me.TextBox_F13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F13.TabIndex = 24
        Me.TextBox_F13.Text = "0"
        Me.TextBox_F13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F13.Visible = False
        '
        'Label_F3
        '
        Me.Label_F3.AutoSize = True
        Me.Label_F3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F3.Location = New System.Drawing.Point(6, 20)
        Me.Label_F3.Name = "Label_F3"
        Me.Label_F3.Size = New System.Drawing.Size(40, 16)
        Me.Label_F3.TabIndex = 7
        Me.Label_F3.Text = "F3："
        '
        'TextBox_F3
        '
        Me.TextBox_F3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F3.Location = New System.Drawing.Point(66, 17)
        Me.TextBox_F3.Name = "TextBox_F3"
        Me.TextBox_F3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F3.TabIndex = 8
        Me.TextBox_F3.Text = "0"
        Me.TextBox_F3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_F8
        '
        Me.Label_F8.AutoSize = True
        Me.Label_F8.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F8.Location = New System.Drawing.Point(6, 47)
        Me.Label_F8.Name = "Label_F8"
        Me.Label_F8.Size = New System.Drawing.Size(40, 16)
        Me.Label_F8.TabIndex = 21
        Me.Label_F8.Text = "F8："
        Me.Label_F8.Visible = False
        '
        'TextBox_F8
        '
        Me.TextBox_F8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F8.Location = New System.Drawing.Point(66, 47)
        Me.TextBox_F8.Name = "TextBox_F8"
        Me.TextBox_F8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F8.TabIndex = 22
        Me.TextBox_F8.Text = "0"
        Me.TextBox_F8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F8.Visible = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label147)
        Me.GroupBox22.Controls.Add(Me.TextBox82)
        Me.GroupBox22.Controls.Add(Me.Label_F22)
        Me.GroupBox22.Controls.Add(Me.TextBox_F22)
        Me.GroupBox22.Controls.Add(Me.Label_F17)
        Me.GroupBox22.Controls.Add(Me.TextBox_F17)
        Me.GroupBox22.Controls.Add(Me.Label_F12)
        Me.GroupBox22.Controls.Add(Me.TextBox_F12)
        Me.GroupBox22.Controls.Add(Me.Label_F2)
        Me.GroupBox22.Controls.Add(Me.Label_F7)
        Me.GroupBox22.Controls.Add(Me.TextBox_F2)
        Me.GroupBox22.Controls.Add(Me.TextBox_F7)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox22.Location = New System.Drawing.Point(169, 3)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(147, 196)
        Me.GroupBox22.TabIndex = 30
        Me.GroupBox22.TabStop = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Honeydew
        Me.Label147.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label147.Location = New System.Drawing.Point(6, 168)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 16)
        Me.Label147.TabIndex = 29
        Me.Label147.Text = "Vc9："
        Me.Label147.Visible = False
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(65, 168)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(70, 23)
        Me.TextBox82.TabIndex = 30
        Me.TextBox82.Text = "0"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox82.Visible = False
        '
        'Label_F22
        '
        Me.Label_F22.AutoSize = True
        Me.Label_F22.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F22.Location = New System.Drawing.Point(6, 141)
        Me.Label_F22.Name = "Label_F22"
        Me.Label_F22.Size = New System.Drawing.Size(48, 16)
        Me.Label_F22.TabIndex = 27
        Me.Label_F22.Text = "F22："
        Me.Label_F22.Visible = False
        '
        'TextBox_F22
        '
        Me.TextBox_F22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F22.Location = New System.Drawing.Point(66, 141)
        Me.TextBox_F22.Name = "TextBox_F22"
        Me.TextBox_F22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F22.TabIndex = 28
        Me.TextBox_F22.Text = "0"
        Me.TextBox_F22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F22.Visible = False
        '
        'Label_F17
        '
        Me.Label_F17.AutoSize = True
        Me.Label_F17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F17.Location = New System.Drawing.Point(6, 111)
        Me.Label_F17.Name = "Label_F17"
        Me.Label_F17.Size = New System.Drawing.Size(48, 16)
        Me.Label_F17.TabIndex = 25
        Me.Label_F17.Text = "F17："
        Me.Label_F17.Visible = False
        '
        'TextBox_F17
        '
        Me.TextBox_F17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F17.Location = New System.Drawing.Point(65, 111)
        Me.TextBox_F17.Name = "TextBox_F17"
        Me.TextBox_F17.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F17.TabIndex = 26
        Me.TextBox_F17.Text = "0"
        Me.TextBox_F17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F17.Visible = False
        '
        'Label_F12
        '
        Me.Label_F12.AutoSize = True
        Me.Label_F12.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F12.Location = New System.Drawing.Point(6, 79)
        Me.Label_F12.Name = "Label_F12"
        Me.Label_F12.Size = New System.Drawing.Size(48, 16)
        Me.Label_F12.TabIndex = 23
        Me.Label_F12.Text = "F12："
        Me.Label_F12.Visible = False
        '
        'TextBox_F12
        '
        Me.TextBox_F12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F12.Location = New System.Drawing.Point(65, 80)
        Me.TextBox_F12.Name = "TextBox_F12"
        Me.TextBox_F12.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F12.TabIndex = 24
        Me.TextBox_F12.Text = "0"
        Me.TextBox_F12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F12.Visible = False
        '
        'Label_F2
        '
        Me.Label_F2.AutoSize = True
        Me.Label_F2.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F2.Location = New System.Drawing.Point(5, 20)
        Me.Label_F2.Name = "Label_F2"
        Me.Label_F2.Size = New System.Drawing.Size(40, 16)
        Me.Label_F2.TabIndex = 7
        Me.Label_F2.Text = "F2："
        '
        'Label_F7
        '
        Me.Label_F7.AutoSize = True
        Me.Label_F7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F7.Location = New System.Drawing.Point(5, 47)
        Me.Label_F7.Name = "Label_F7"
        Me.Label_F7.Size = New System.Drawing.Size(32, 16)
        Me.Label_F7.TabIndex = 21
        Me.Label_F7.Text = "F7:"
        Me.Label_F7.Visible = False
        '
        'TextBox_F2
        '
        Me.TextBox_F2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F2.Location = New System.Drawing.Point(65, 20)
        Me.TextBox_F2.Name = "TextBox_F2"
        Me.TextBox_F2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F2.TabIndex = 24
        Me.TextBox_F2.Text = "0"
        Me.TextBox_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_F7
        '
        Me.TextBox_F7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F7.Location = New System.Drawing.Point(65, 47)
    End Sub

End Class
