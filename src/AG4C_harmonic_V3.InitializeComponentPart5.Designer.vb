Partial Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TextBox_har4
        '
        Me.TextBox_har4.Text = "0.00"
        Me.TextBox_har4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Honeydew
        Me.Label107.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label107.Location = New System.Drawing.Point(13, 31)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(80, 16)
        Me.Label107.TabIndex = 7
        Me.Label107.Text = "2次分量："
        '
        'TextBox_har2
        '
        Me.TextBox_har2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_har2.Location = New System.Drawing.Point(110, 30)
        Me.TextBox_har2.Name = "TextBox_har2"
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
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Controls.Add(Me.RadioButton5)
        Me.GroupBox3.Controls.Add(Me.RadioButton4)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.RadioButton_haria)
        Me.GroupBox3.Controls.Add(Me.RadioButton_haric)
        Me.GroupBox3.Controls.Add(Me.RadioButton_harib)
        Me.GroupBox3.Controls.Add(Me.RadioButton_harvc)
        Me.GroupBox3.Controls.Add(Me.RadioButton_harvb)
        Me.GroupBox3.Controls.Add(Me.RadioButton_harva)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(905, 54)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "谐波选择"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(480, 23)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton6.TabIndex = 30
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "A2路电压"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(623, 23)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton5.TabIndex = 29
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "C2路电压"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(552, 23)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton4.TabIndex = 28
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "B2路电压"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(694, 23)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton3.TabIndex = 27
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "A2路电流"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(836, 23)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 26
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "C2路电流"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(764, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton1.TabIndex = 25
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "B2路电流"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton_haria
        '
        Me.RadioButton_haria.AutoSize = True
        Me.RadioButton_haria.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_haria.Location = New System.Drawing.Point(245, 22)
        Me.RadioButton_haria.Name = "RadioButton_haria"
        Me.RadioButton_haria.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_haria.TabIndex = 24
        Me.RadioButton_haria.TabStop = True
        Me.RadioButton_haria.Text = "A1路电流"
        Me.RadioButton_haria.UseVisualStyleBackColor = True
        '
        'RadioButton_haric
        '
        Me.RadioButton_haric.AutoSize = True
        Me.RadioButton_haric.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_haric.Location = New System.Drawing.Point(406, 23)
        Me.RadioButton_haric.Name = "RadioButton_haric"
        Me.RadioButton_haric.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_haric.TabIndex = 23
        Me.RadioButton_haric.TabStop = True
        Me.RadioButton_haric.Text = "C1路电流"
        Me.RadioButton_haric.UseVisualStyleBackColor = True
        '
        'RadioButton_harib
        '
        Me.RadioButton_harib.AutoSize = True
        Me.RadioButton_harib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_harib.Location = New System.Drawing.Point(326, 22)
        Me.RadioButton_harib.Name = "RadioButton_harib"
        Me.RadioButton_harib.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_harib.TabIndex = 22
        Me.RadioButton_harib.TabStop = True
        Me.RadioButton_harib.Text = "B1路电流"
        Me.RadioButton_harib.UseVisualStyleBackColor = True
        '
        'RadioButton_harvc
        '
        Me.RadioButton_harvc.AutoSize = True
        Me.RadioButton_harvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_harvc.Location = New System.Drawing.Point(165, 22)
        Me.RadioButton_harvc.Name = "RadioButton_harvc"
        Me.RadioButton_harvc.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_harvc.TabIndex = 20
        Me.RadioButton_harvc.TabStop = True
        Me.RadioButton_harvc.Text = "C1路电压"
        Me.RadioButton_harvc.UseVisualStyleBackColor = True
        '
        'RadioButton_harvb
        '
        Me.RadioButton_harvb.AutoSize = True
        Me.RadioButton_harvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_harvb.Location = New System.Drawing.Point(87, 22)
        Me.RadioButton_harvb.Name = "RadioButton_harvb"
        Me.RadioButton_harvb.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_harvb.TabIndex = 19
        Me.RadioButton_harvb.TabStop = True
        Me.RadioButton_harvb.Text = "B1路电压"
        Me.RadioButton_harvb.UseVisualStyleBackColor = True
        '
        'RadioButton_harva
        '
        Me.RadioButton_harva.AutoSize = True
        Me.RadioButton_harva.Checked = True
        Me.RadioButton_harva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton_harva.Location = New System.Drawing.Point(8, 22)
        Me.RadioButton_harva.Name = "RadioButton_harva"
        Me.RadioButton_harva.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton_harva.TabIndex = 18
        Me.RadioButton_harva.TabStop = True
        Me.RadioButton_harva.Text = "A1路电压"
        Me.RadioButton_harva.UseVisualStyleBackColor = True
        '
        'TabPage_show
        '
        Me.TabPage_show.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_show.Controls.Add(Me.Label_RN7302_2)
        Me.TabPage_show.Controls.Add(Me.Label_RN7302_1)
        Me.TabPage_show.Controls.Add(Me.Label1_err_check_fALSH)
        Me.TabPage_show.Controls.Add(Me.Label_err_check_fram)
        Me.TabPage_show.Controls.Add(Me.Label_err_init_addr_fALSH)
        Me.TabPage_show.Controls.Add(Me.Label_err_init_addr_fram)
        Me.TabPage_show.Controls.Add(Me.Button_energy)
        Me.TabPage_show.Controls.Add(Me.Button_phase)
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
        Me.TabPage_show.Text = "演示"
        '
        'Label_RN7302_2
        '
        Me.Label_RN7302_2.AutoSize = True
        Me.Label_RN7302_2.BackColor = System.Drawing.Color.Honeydew
        Me.Label_RN7302_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_RN7302_2.ForeColor = System.Drawing.Color.Black
        Me.Label_RN7302_2.Location = New System.Drawing.Point(263, 228)
        Me.Label_RN7302_2.Name = "Label_RN7302_2"
        Me.Label_RN7302_2.Size = New System.Drawing.Size(88, 16)
        Me.Label_RN7302_2.TabIndex = 41
        Me.Label_RN7302_2.Text = "RN7302_2："
        '
        'Label_RN7302_1
        '
        Me.Label_RN7302_1.AutoSize = True
        Me.Label_RN7302_1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_RN7302_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_RN7302_1.ForeColor = System.Drawing.Color.Black
        Me.Label_RN7302_1.Location = New System.Drawing.Point(262, 202)
        Me.Label_RN7302_1.Name = "Label_RN7302_1"
        Me.Label_RN7302_1.Size = New System.Drawing.Size(88, 16)
        Me.Label_RN7302_1.TabIndex = 40
        Me.Label_RN7302_1.Text = "RN7302_1："
        '
        'Label1_err_check_fALSH
        '
        Me.Label1_err_check_fALSH.AutoSize = True
        Me.Label1_err_check_fALSH.BackColor = System.Drawing.Color.Honeydew
        Me.Label1_err_check_fALSH.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1_err_check_fALSH.ForeColor = System.Drawing.Color.Black
        Me.Label1_err_check_fALSH.Location = New System.Drawing.Point(130, 228)
        Me.Label1_err_check_fALSH.Name = "Label1_err_check_fALSH"
        Me.Label1_err_check_fALSH.Size = New System.Drawing.Size(112, 16)
        Me.Label1_err_check_fALSH.TabIndex = 39
        Me.Label1_err_check_fALSH.Text = "FALSH_CHECK："
        '
        'Label_err_check_fram
        '
        Me.Label_err_check_fram.AutoSize = True
        Me.Label_err_check_fram.BackColor = System.Drawing.Color.Honeydew
        Me.Label_err_check_fram.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_err_check_fram.ForeColor = System.Drawing.Color.Black
        Me.Label_err_check_fram.Location = New System.Drawing.Point(130, 202)
        Me.Label_err_check_fram.Name = "Label_err_check_fram"
        Me.Label_err_check_fram.Size = New System.Drawing.Size(104, 16)
        Me.Label_err_check_fram.TabIndex = 38
        Me.Label_err_check_fram.Text = "FRAM_CHECK："
        '
        'Label_err_init_addr_fALSH
        '
        Me.Label_err_init_addr_fALSH.AutoSize = True
        Me.Label_err_init_addr_fALSH.BackColor = System.Drawing.Color.Honeydew
        Me.Label_err_init_addr_fALSH.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_err_init_addr_fALSH.ForeColor = System.Drawing.Color.Black
        Me.Label_err_init_addr_fALSH.Location = New System.Drawing.Point(20, 228)
        Me.Label_err_init_addr_fALSH.Name = "Label_err_init_addr_fALSH"
        Me.Label_err_init_addr_fALSH.Size = New System.Drawing.Size(104, 16)
        Me.Label_err_init_addr_fALSH.TabIndex = 37
        Me.Label_err_init_addr_fALSH.Text = "FALSH_ADDR："
        '
        'Label_err_init_addr_fram
        '
        Me.Label_err_init_addr_fram.AutoSize = True
        Me.Label_err_init_addr_fram.BackColor = System.Drawing.Color.Honeydew
        Me.Label_err_init_addr_fram.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_err_init_addr_fram.ForeColor = System.Drawing.Color.Black
        Me.Label_err_init_addr_fram.Location = New System.Drawing.Point(20, 202)
        Me.Label_err_init_addr_fram.Name = "Label_err_init_addr_fram"
        Me.Label_err_init_addr_fram.Size = New System.Drawing.Size(96, 16)
        Me.Label_err_init_addr_fram.TabIndex = 36
        Me.Label_err_init_addr_fram.Text = "FRAM_ADDR："
        '
        'Button_energy
        '
        Me.Button_energy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_energy.Location = New System.Drawing.Point(361, 343)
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
        Me.Button_phase.Location = New System.Drawing.Point(241, 312)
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
        Me.Label32.Location = New System.Drawing.Point(202, 282)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        Me.Label32.Visible = False
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(296, 283)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "10"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_irange.Visible = False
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
        Me.TextBox_vrange.Location = New System.Drawing.Point(81, 283)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "100"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vrange.Visible = False
        '
        'GroupBox_ALL
        '
        Me.GroupBox_ALL.Controls.Add(Me.Label163)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_V_ALARM)
        Me.GroupBox_ALL.Controls.Add(Me.Label55)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_pt100_2)
        Me.GroupBox_ALL.Controls.Add(Me.Label54)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_pt100_1)
        Me.GroupBox_ALL.Controls.Add(Me.Label53)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_UCNKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label51)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_UCFKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label29)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_UBNKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label31)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_UANKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label49)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_UBFKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label50)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_F)
        Me.GroupBox_ALL.Controls.Add(Me.Label52)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_UAFKWH)
        Me.GroupBox_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_ALL.Location = New System.Drawing.Point(644, 0)
        Me.GroupBox_ALL.Name = "GroupBox_ALL"
        Me.GroupBox_ALL.Size = New System.Drawing.Size(266, 285)
        Me.GroupBox_ALL.TabIndex = 31
        Me.GroupBox_ALL.TabStop = False
        Me.GroupBox_ALL.Text = "总和"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Honeydew
        Me.Label163.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label163.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label163.Location = New System.Drawing.Point(15, 263)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(88, 16)
        Me.Label163.TabIndex = 50
        Me.Label163.Text = "报警阈值："
        '
        'TextBox_V_ALARM
        '
        Me.TextBox_V_ALARM.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V_ALARM.Location = New System.Drawing.Point(158, 258)
        Me.TextBox_V_ALARM.Name = "TextBox_V_ALARM"
        Me.TextBox_V_ALARM.Size = New System.Drawing.Size(110, 23)
        Me.TextBox_V_ALARM.TabIndex = 49
        Me.TextBox_V_ALARM.Text = "0"
        Me.TextBox_V_ALARM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Honeydew
        Me.Label55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label55.Location = New System.Drawing.Point(11, 54)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 16)
        Me.Label55.TabIndex = 47
        Me.Label55.Text = "PT100_2："
        '
        'TextBox_pt100_2
        '
        Me.TextBox_pt100_2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pt100_2.Location = New System.Drawing.Point(156, 41)
        Me.TextBox_pt100_2.Name = "TextBox_pt100_2"
        Me.TextBox_pt100_2.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_pt100_2.TabIndex = 48
        Me.TextBox_pt100_2.Text = "0"
        Me.TextBox_pt100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Honeydew
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label54.Location = New System.Drawing.Point(11, 25)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 16)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "PT100_1："
        '
        'TextBox_pt100_1
        '
        Me.TextBox_pt100_1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pt100_1.Location = New System.Drawing.Point(156, 13)
        Me.TextBox_pt100_1.Name = "TextBox_pt100_1"
        Me.TextBox_pt100_1.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_pt100_1.TabIndex = 46
        Me.TextBox_pt100_1.Text = "0"
        Me.TextBox_pt100_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Honeydew
        Me.Label53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label53.Location = New System.Drawing.Point(14, 208)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 16)
        Me.Label53.TabIndex = 43
        Me.Label53.Text = "UC反向无功电能："
        '
        'TextBox_UCNKWH
        '
        Me.TextBox_UCNKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UCNKWH.Location = New System.Drawing.Point(157, 205)
        Me.TextBox_UCNKWH.Name = "TextBox_UCNKWH"
        Me.TextBox_UCNKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UCNKWH.TabIndex = 44
        Me.TextBox_UCNKWH.Text = "0"
        Me.TextBox_UCNKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Honeydew
        Me.Label51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label51.Location = New System.Drawing.Point(14, 129)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 16)
        Me.Label51.TabIndex = 41
        Me.Label51.Text = "UC正向有功电能："
        '
        'TextBox_UCFKWH
        '
        Me.TextBox_UCFKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UCFKWH.Location = New System.Drawing.Point(156, 126)
        Me.TextBox_UCFKWH.Name = "TextBox_UCFKWH"
        Me.TextBox_UCFKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UCFKWH.TabIndex = 42
        Me.TextBox_UCFKWH.Text = "0"
        Me.TextBox_UCFKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(14, 181)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 16)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "UB反向无功电能："
        '
        'TextBox_UBNKWH
        '
        Me.TextBox_UBNKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UBNKWH.Location = New System.Drawing.Point(157, 179)
        Me.TextBox_UBNKWH.Name = "TextBox_UBNKWH"
        Me.TextBox_UBNKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UBNKWH.TabIndex = 40
        Me.TextBox_UBNKWH.Text = "0"
        Me.TextBox_UBNKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Honeydew
        Me.Label31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(14, 155)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 16)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "UA反向无功电能："
        '
        'TextBox_UANKWH
        '
        Me.TextBox_UANKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UANKWH.Location = New System.Drawing.Point(157, 153)
        Me.TextBox_UANKWH.Name = "TextBox_UANKWH"
        Me.TextBox_UANKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UANKWH.TabIndex = 38
        Me.TextBox_UANKWH.Text = "0"
        Me.TextBox_UANKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Honeydew
        Me.Label49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label49.Location = New System.Drawing.Point(14, 103)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(136, 16)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "UB正向有功电能："
        '
        'TextBox_UBFKWH
        '
        Me.TextBox_UBFKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UBFKWH.Location = New System.Drawing.Point(156, 99)
        Me.TextBox_UBFKWH.Name = "TextBox_UBFKWH"
        Me.TextBox_UBFKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UBFKWH.TabIndex = 36
        Me.TextBox_UBFKWH.Text = "0"
        Me.TextBox_UBFKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Honeydew
        Me.Label50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.Location = New System.Drawing.Point(15, 235)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 16)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "频率F："
        '
        'TextBox_F
        '
        Me.TextBox_F.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F.Location = New System.Drawing.Point(157, 232)
        Me.TextBox_F.Name = "TextBox_F"
        Me.TextBox_F.Size = New System.Drawing.Size(109, 23)
        Me.TextBox_F.TabIndex = 32
        Me.TextBox_F.Text = "0"
        Me.TextBox_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Honeydew
        Me.Label52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label52.Location = New System.Drawing.Point(15, 78)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(136, 16)
        Me.Label52.TabIndex = 33
        Me.Label52.Text = "UA正向有功电能："
        '
        'TextBox_UAFKWH
        '
        Me.TextBox_UAFKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UAFKWH.Location = New System.Drawing.Point(156, 68)
        Me.TextBox_UAFKWH.Name = "TextBox_UAFKWH"
        Me.TextBox_UAFKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UAFKWH.TabIndex = 34
        Me.TextBox_UAFKWH.Text = "0"
        Me.TextBox_UAFKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.GroupBox_C.Text = "C1相"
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
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "电压Vc："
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
        'GroupBox_B
        '
        Me.GroupBox_B.Controls.Add(Me.Label25)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PFB)
        Me.GroupBox_B.Controls.Add(Me.Label26)
        Me.GroupBox_B.Controls.Add(Me.TextBox_SB)
        Me.GroupBox_B.Controls.Add(Me.Label27)
        Me.GroupBox_B.Controls.Add(Me.TextBox_QB)
        Me.GroupBox_B.Controls.Add(Me.Label28)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PB)
        Me.GroupBox_B.Controls.Add(Me.Label3)
        Me.GroupBox_B.Controls.Add(Me.Label30)
        Me.GroupBox_B.Controls.Add(Me.TextBox_VB)
        Me.GroupBox_B.Controls.Add(Me.TextBox_IB)
        Me.GroupBox_B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_B.Location = New System.Drawing.Point(228, 3)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Size = New System.Drawing.Size(195, 196)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        Me.GroupBox_B.Text = "B1相"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.Location = New System.Drawing.Point(6, 165)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "功率因数PFb："
        '
        'TextBox_PFB
        '
        Me.TextBox_PFB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB.Location = New System.Drawing.Point(118, 165)
        Me.TextBox_PFB.Name = "TextBox_PFB"
        Me.TextBox_PFB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB.TabIndex = 30
        Me.TextBox_PFB.Text = "0"
        Me.TextBox_PFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.Label26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label26.Location = New System.Drawing.Point(6, 138)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "视在功率Sb："
        '
        'TextBox_SB
        '
        Me.TextBox_SB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB.Location = New System.Drawing.Point(118, 139)
        Me.TextBox_SB.Name = "TextBox_SB"
        Me.TextBox_SB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB.TabIndex = 28
        Me.TextBox_SB.Text = "0"
        Me.TextBox_SB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label27.Location = New System.Drawing.Point(6, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 16)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "无功功率Qb："
        '
        'TextBox_QB
        '
        Me.TextBox_QB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB.Location = New System.Drawing.Point(118, 108)
        Me.TextBox_QB.Name = "TextBox_QB"
        Me.TextBox_QB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB.TabIndex = 26
        Me.TextBox_QB.Text = "0"
        Me.TextBox_QB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        Me.Label28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(6, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 16)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "有功功率Pb："
        '
        'TextBox_PB
        '
        Me.TextBox_PB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB.Location = New System.Drawing.Point(118, 75)
        Me.TextBox_PB.Name = "TextBox_PB"
        Me.TextBox_PB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB.TabIndex = 24
        Me.TextBox_PB.Text = "0"
        Me.TextBox_PB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "电压Vb："
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(6, 52)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "电流Ib："
        '
        'TextBox_VB
        '
        Me.TextBox_VB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB.Location = New System.Drawing.Point(118, 15)
        Me.TextBox_VB.Name = "TextBox_VB"
        Me.TextBox_VB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB.TabIndex = 24
        Me.TextBox_VB.Text = "0"
        Me.TextBox_VB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB
        '
        Me.TextBox_IB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB.Location = New System.Drawing.Point(118, 46)
        Me.TextBox_IB.Name = "TextBox_IB"
        Me.TextBox_IB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB.TabIndex = 22
        Me.TextBox_IB.Text = "0"
        Me.TextBox_IB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.GroupBox_A.Text = "A1相"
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
    End Sub

End Class
