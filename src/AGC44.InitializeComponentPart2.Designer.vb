Partial Class AGC44
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    'Windows 窗体设计器支持手动修改这个过程。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox_PB4
        '
        Me.TextBox_PB4.Location = New System.Drawing.Point(188, 73)
        Me.TextBox_PB4.Name = "TextBox_PB4"
        Me.TextBox_PB4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB4.TabIndex = 84
        Me.TextBox_PB4.Text = "0"
        Me.TextBox_PB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Honeydew
        Me.Label153.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label153.Location = New System.Drawing.Point(134, 137)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(48, 16)
        Me.Label153.TabIndex = 87
        Me.Label153.Text = "S11："
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Honeydew
        Me.Label154.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label154.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label154.Location = New System.Drawing.Point(134, 108)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(48, 16)
        Me.Label154.TabIndex = 85
        Me.Label154.Text = "Q11："
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Honeydew
        Me.Label155.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label155.Location = New System.Drawing.Point(134, 48)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(48, 16)
        Me.Label155.TabIndex = 81
        Me.Label155.Text = "I11："
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Honeydew
        Me.Label156.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label156.Location = New System.Drawing.Point(134, 20)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(48, 16)
        Me.Label156.TabIndex = 79
        Me.Label156.Text = "V11："
        '
        'TextBox_SB4
        '
        Me.TextBox_SB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB4.Location = New System.Drawing.Point(189, 132)
        Me.TextBox_SB4.Name = "TextBox_SB4"
        Me.TextBox_SB4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB4.TabIndex = 88
        Me.TextBox_SB4.Text = "0"
        Me.TextBox_SB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.RadioButton_PA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IA)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(704, 454)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 124)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "单路校准"
        Me.GroupBox1.Visible = False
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
        Me.RadioButton_PC.Location = New System.Drawing.Point(163, 70)
        Me.RadioButton_PC.Name = "RadioButton_PC"
        Me.RadioButton_PC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PC.TabIndex = 29
        Me.RadioButton_PC.TabStop = True
        Me.RadioButton_PC.Text = "C路功率"
        Me.RadioButton_PC.UseVisualStyleBackColor = True
        '
        'RadioButton_PB
        '
        Me.RadioButton_PB.AutoSize = True
        Me.RadioButton_PB.Location = New System.Drawing.Point(86, 70)
        Me.RadioButton_PB.Name = "RadioButton_PB"
        Me.RadioButton_PB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PB.TabIndex = 28
        Me.RadioButton_PB.TabStop = True
        Me.RadioButton_PB.Text = "B路功率"
        Me.RadioButton_PB.UseVisualStyleBackColor = True
        '
        'RadioButton_PHA
        '
        Me.RadioButton_PHA.AutoSize = True
        Me.RadioButton_PHA.Location = New System.Drawing.Point(6, 94)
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
        Me.RadioButton_PHC.Location = New System.Drawing.Point(163, 94)
        Me.RadioButton_PHC.Name = "RadioButton_PHC"
        Me.RadioButton_PHC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHC.TabIndex = 26
        Me.RadioButton_PHC.TabStop = True
        Me.RadioButton_PHC.Text = "C路相位"
        Me.RadioButton_PHC.UseVisualStyleBackColor = True
        '
        'RadioButton_PHB
        '
        Me.RadioButton_PHB.AutoSize = True
        Me.RadioButton_PHB.Location = New System.Drawing.Point(86, 94)
        Me.RadioButton_PHB.Name = "RadioButton_PHB"
        Me.RadioButton_PHB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHB.TabIndex = 25
        Me.RadioButton_PHB.TabStop = True
        Me.RadioButton_PHB.Text = "B路相位"
        Me.RadioButton_PHB.UseVisualStyleBackColor = True
        '
        'RadioButton_VA
        '
        Me.RadioButton_VA.AutoSize = True
        Me.RadioButton_VA.Location = New System.Drawing.Point(6, 46)
        Me.RadioButton_VA.Name = "RadioButton_VA"
        Me.RadioButton_VA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_VA.TabIndex = 24
        Me.RadioButton_VA.TabStop = True
        Me.RadioButton_VA.Text = "A路电压"
        Me.RadioButton_VA.UseVisualStyleBackColor = True
        '
        'RadioButton_VC
        '
        Me.RadioButton_VC.AutoSize = True
        Me.RadioButton_VC.Location = New System.Drawing.Point(163, 46)
        Me.RadioButton_VC.Name = "RadioButton_VC"
        Me.RadioButton_VC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_VC.TabIndex = 23
        Me.RadioButton_VC.TabStop = True
        Me.RadioButton_VC.Text = "C路电压"
        Me.RadioButton_VC.UseVisualStyleBackColor = True
        '
        'RadioButton_VB
        '
        Me.RadioButton_VB.AutoSize = True
        Me.RadioButton_VB.Location = New System.Drawing.Point(86, 46)
        Me.RadioButton_VB.Name = "RadioButton_VB"
        Me.RadioButton_VB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_VB.TabIndex = 22
        Me.RadioButton_VB.TabStop = True
        Me.RadioButton_VB.Text = "B路电压"
        Me.RadioButton_VB.UseVisualStyleBackColor = True
        '
        'RadioButton_IC
        '
        Me.RadioButton_IC.AutoSize = True
        Me.RadioButton_IC.Location = New System.Drawing.Point(163, 22)
        Me.RadioButton_IC.Name = "RadioButton_IC"
        Me.RadioButton_IC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IC.TabIndex = 20
        Me.RadioButton_IC.TabStop = True
        Me.RadioButton_IC.Text = "C路电流"
        Me.RadioButton_IC.UseVisualStyleBackColor = True
        '
        'RadioButton_IB
        '
        Me.RadioButton_IB.AutoSize = True
        Me.RadioButton_IB.Location = New System.Drawing.Point(86, 22)
        Me.RadioButton_IB.Name = "RadioButton_IB"
        Me.RadioButton_IB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IB.TabIndex = 19
        Me.RadioButton_IB.TabStop = True
        Me.RadioButton_IB.Text = "B路电流"
        Me.RadioButton_IB.UseVisualStyleBackColor = True
        '
        'RadioButton_IA
        '
        Me.RadioButton_IA.AutoSize = True
        Me.RadioButton_IA.Checked = True
        Me.RadioButton_IA.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton_IA.Name = "RadioButton_IA"
        Me.RadioButton_IA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IA.TabIndex = 18
        Me.RadioButton_IA.TabStop = True
        Me.RadioButton_IA.Text = "A路电流"
        Me.RadioButton_IA.UseVisualStyleBackColor = True
        '
        'Button_gain5
        '
        Me.Button_gain5.BackColor = System.Drawing.Color.Honeydew
        Me.Button_gain5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_gain5.Location = New System.Drawing.Point(383, 471)
        Me.Button_gain5.Name = "Button_gain5"
        Me.Button_gain5.Size = New System.Drawing.Size(188, 23)
        Me.Button_gain5.TabIndex = 37
        Me.Button_gain5.Text = "量程设置"
        Me.Button_gain5.UseVisualStyleBackColor = False
        '
        'Button_init_energy
        '
        Me.Button_init_energy.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init_energy.Location = New System.Drawing.Point(503, 518)
        Me.Button_init_energy.Name = "Button_init_energy"
        Me.Button_init_energy.Size = New System.Drawing.Size(106, 23)
        Me.Button_init_energy.TabIndex = 36
        Me.Button_init_energy.Text = "相位初始化"
        Me.Button_init_energy.UseVisualStyleBackColor = False
        '
        'Button_phase
        '
        Me.Button_phase.BackColor = System.Drawing.Color.Honeydew
        Me.Button_phase.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_phase.Location = New System.Drawing.Point(263, 425)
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
        Me.Label32.Location = New System.Drawing.Point(622, 231)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(716, 228)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_C
        '
        Me.GroupBox_C.Controls.Add(Me.Label133)
        Me.GroupBox_C.Controls.Add(Me.Label43)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PFC3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PFA3)
        Me.GroupBox_C.Controls.Add(Me.Label134)
        Me.GroupBox_C.Controls.Add(Me.Label44)
        Me.GroupBox_C.Controls.Add(Me.TextBox_SC3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_SA3)
        Me.GroupBox_C.Controls.Add(Me.Label135)
        Me.GroupBox_C.Controls.Add(Me.Label45)
        Me.GroupBox_C.Controls.Add(Me.TextBox_QC3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_QA3)
        Me.GroupBox_C.Controls.Add(Me.Label136)
        Me.GroupBox_C.Controls.Add(Me.Label46)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PC3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PA3)
        Me.GroupBox_C.Controls.Add(Me.Label137)
        Me.GroupBox_C.Controls.Add(Me.Label47)
        Me.GroupBox_C.Controls.Add(Me.TextBox_VC3)
        Me.GroupBox_C.Controls.Add(Me.Label48)
        Me.GroupBox_C.Controls.Add(Me.Label138)
        Me.GroupBox_C.Controls.Add(Me.TextBox_VA3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_IC3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_IA3)
        Me.GroupBox_C.Controls.Add(Me.Label139)
        Me.GroupBox_C.Controls.Add(Me.TextBox_VB3)
        Me.GroupBox_C.Controls.Add(Me.Label144)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PFB3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_QB3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_IB3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PB3)
        Me.GroupBox_C.Controls.Add(Me.Label140)
        Me.GroupBox_C.Controls.Add(Me.Label143)
        Me.GroupBox_C.Controls.Add(Me.Label141)
        Me.GroupBox_C.Controls.Add(Me.Label142)
        Me.GroupBox_C.Controls.Add(Me.TextBox_SB3)
        Me.GroupBox_C.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_C.Location = New System.Drawing.Point(818, 8)
        Me.GroupBox_C.Name = "GroupBox_C"
        Me.GroupBox_C.Size = New System.Drawing.Size(401, 196)
        Me.GroupBox_C.TabIndex = 30
        Me.GroupBox_C.TabStop = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Honeydew
        Me.Label133.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label133.Location = New System.Drawing.Point(266, 163)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(48, 16)
        Me.Label133.TabIndex = 101
        Me.Label133.Text = "PF9："
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Honeydew
        Me.Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label43.Location = New System.Drawing.Point(5, 167)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 16)
        Me.Label43.TabIndex = 84
        Me.Label43.Text = "PF7："
        '
        'TextBox_PFC3
        '
        Me.TextBox_PFC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC3.Location = New System.Drawing.Point(314, 163)
        Me.TextBox_PFC3.Name = "TextBox_PFC3"
        Me.TextBox_PFC3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFC3.TabIndex = 102
        Me.TextBox_PFC3.Text = "0"
        Me.TextBox_PFC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PFA3
        '
        Me.TextBox_PFA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA3.Location = New System.Drawing.Point(57, 167)
        Me.TextBox_PFA3.Name = "TextBox_PFA3"
        Me.TextBox_PFA3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA3.TabIndex = 30
        Me.TextBox_PFA3.Text = "0"
        Me.TextBox_PFA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Honeydew
        Me.Label134.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label134.Location = New System.Drawing.Point(266, 137)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(40, 16)
        Me.Label134.TabIndex = 99
        Me.Label134.Text = "S9："
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Honeydew
        Me.Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label44.Location = New System.Drawing.Point(8, 138)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 83
        Me.Label44.Text = "S7："
        '
        'TextBox_SC3
        '
        Me.TextBox_SC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC3.Location = New System.Drawing.Point(314, 132)
        Me.TextBox_SC3.Name = "TextBox_SC3"
        Me.TextBox_SC3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SC3.TabIndex = 100
        Me.TextBox_SC3.Text = "0"
        Me.TextBox_SC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_SA3
        '
        Me.TextBox_SA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA3.Location = New System.Drawing.Point(59, 135)
        Me.TextBox_SA3.Name = "TextBox_SA3"
        Me.TextBox_SA3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA3.TabIndex = 28
        Me.TextBox_SA3.Text = "0"
        Me.TextBox_SA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Honeydew
        Me.Label135.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label135.Location = New System.Drawing.Point(266, 108)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(40, 16)
        Me.Label135.TabIndex = 97
        Me.Label135.Text = "Q9："
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Honeydew
        Me.Label45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label45.Location = New System.Drawing.Point(8, 109)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 16)
        Me.Label45.TabIndex = 82
        Me.Label45.Text = "Q7："
        '
        'TextBox_QC3
        '
        Me.TextBox_QC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC3.Location = New System.Drawing.Point(314, 103)
        Me.TextBox_QC3.Name = "TextBox_QC3"
        Me.TextBox_QC3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QC3.TabIndex = 98
        Me.TextBox_QC3.Text = "0"
        Me.TextBox_QC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_QA3
        '
        Me.TextBox_QA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA3.Location = New System.Drawing.Point(59, 106)
        Me.TextBox_QA3.Name = "TextBox_QA3"
        Me.TextBox_QA3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA3.TabIndex = 26
        Me.TextBox_QA3.Text = "0"
        Me.TextBox_QA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Honeydew
        Me.Label136.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label136.Location = New System.Drawing.Point(266, 77)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(40, 16)
        Me.Label136.TabIndex = 95
        Me.Label136.Text = "P9："
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Honeydew
        Me.Label46.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label46.Location = New System.Drawing.Point(8, 77)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 16)
        Me.Label46.TabIndex = 81
        Me.Label46.Text = "P7："
        '
        'TextBox_PC3
        '
        Me.TextBox_PC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC3.Location = New System.Drawing.Point(314, 73)
        Me.TextBox_PC3.Name = "TextBox_PC3"
        Me.TextBox_PC3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PC3.TabIndex = 96
        Me.TextBox_PC3.Text = "0"
        Me.TextBox_PC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PA3
        '
        Me.TextBox_PA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA3.Location = New System.Drawing.Point(57, 77)
        Me.TextBox_PA3.Name = "TextBox_PA3"
        Me.TextBox_PA3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA3.TabIndex = 24
        Me.TextBox_PA3.Text = "0"
        Me.TextBox_PA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Honeydew
        Me.Label137.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label137.Location = New System.Drawing.Point(266, 20)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(40, 16)
        Me.Label137.TabIndex = 91
        Me.Label137.Text = "V9："
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Honeydew
        Me.Label47.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label47.Location = New System.Drawing.Point(8, 21)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 16)
        Me.Label47.TabIndex = 79
        Me.Label47.Text = "V7："
        '
        'TextBox_VC3
        '
        Me.TextBox_VC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC3.Location = New System.Drawing.Point(314, 16)
        Me.TextBox_VC3.Name = "TextBox_VC3"
        Me.TextBox_VC3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC3.TabIndex = 92
        Me.TextBox_VC3.Text = "0"
        Me.TextBox_VC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Honeydew
        Me.Label48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label48.Location = New System.Drawing.Point(8, 49)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 16)
        Me.Label48.TabIndex = 80
        Me.Label48.Text = "I7："
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Honeydew
        Me.Label138.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label138.Location = New System.Drawing.Point(266, 48)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(40, 16)
        Me.Label138.TabIndex = 93
        Me.Label138.Text = "I9："
        '
        'TextBox_VA3
        '
        Me.TextBox_VA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA3.Location = New System.Drawing.Point(57, 17)
        Me.TextBox_VA3.Name = "TextBox_VA3"
        Me.TextBox_VA3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA3.TabIndex = 8
        Me.TextBox_VA3.Text = "0"
        Me.TextBox_VA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IC3
        '
        Me.TextBox_IC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC3.Location = New System.Drawing.Point(314, 44)
        Me.TextBox_IC3.Name = "TextBox_IC3"
        Me.TextBox_IC3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC3.TabIndex = 94
        Me.TextBox_IC3.Text = "0"
        Me.TextBox_IC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IA3
        '
        Me.TextBox_IA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA3.Location = New System.Drawing.Point(57, 46)
        Me.TextBox_IA3.Name = "TextBox_IA3"
        Me.TextBox_IA3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA3.TabIndex = 22
        Me.TextBox_IA3.Text = "0"
        Me.TextBox_IA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Honeydew
        Me.Label139.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label139.Location = New System.Drawing.Point(134, 163)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(48, 16)
        Me.Label139.TabIndex = 89
        Me.Label139.Text = "PF8："
        '
        'TextBox_VB3
        '
        Me.TextBox_VB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB3.Location = New System.Drawing.Point(182, 16)
        Me.TextBox_VB3.Name = "TextBox_VB3"
        Me.TextBox_VB3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB3.TabIndex = 80
        Me.TextBox_VB3.Text = "0"
        Me.TextBox_VB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Honeydew
        Me.Label144.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label144.Location = New System.Drawing.Point(134, 77)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(40, 16)
        Me.Label144.TabIndex = 83
        Me.Label144.Text = "Pb："
        '
        'TextBox_PFB3
        '
        Me.TextBox_PFB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB3.Location = New System.Drawing.Point(182, 163)
        Me.TextBox_PFB3.Name = "TextBox_PFB3"
        Me.TextBox_PFB3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB3.TabIndex = 90
        Me.TextBox_PFB3.Text = "0"
        Me.TextBox_PFB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_QB3
        '
        Me.TextBox_QB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB3.Location = New System.Drawing.Point(182, 101)
        Me.TextBox_QB3.Name = "TextBox_QB3"
        Me.TextBox_QB3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB3.TabIndex = 86
        Me.TextBox_QB3.Text = "0"
        Me.TextBox_QB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB3
        '
        Me.TextBox_IB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB3.Location = New System.Drawing.Point(182, 44)
        Me.TextBox_IB3.Name = "TextBox_IB3"
        Me.TextBox_IB3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB3.TabIndex = 82
        Me.TextBox_IB3.Text = "0"
        Me.TextBox_IB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PB3
        '
        Me.TextBox_PB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB3.Location = New System.Drawing.Point(182, 73)
        Me.TextBox_PB3.Name = "TextBox_PB3"
        Me.TextBox_PB3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB3.TabIndex = 84
        Me.TextBox_PB3.Text = "0"
        Me.TextBox_PB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Honeydew
        Me.Label140.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label140.Location = New System.Drawing.Point(134, 137)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(40, 16)
        Me.Label140.TabIndex = 87
        Me.Label140.Text = "S8："
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Honeydew
        Me.Label143.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label143.Location = New System.Drawing.Point(134, 108)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(40, 16)
        Me.Label143.TabIndex = 85
        Me.Label143.Text = "Q8："
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Honeydew
        Me.Label141.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label141.Location = New System.Drawing.Point(134, 48)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(40, 16)
        Me.Label141.TabIndex = 81
        Me.Label141.Text = "I8："
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Honeydew
        Me.Label142.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label142.Location = New System.Drawing.Point(134, 20)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(40, 16)
        Me.Label142.TabIndex = 79
        Me.Label142.Text = "V8："
        '
        'TextBox_SB3
        '
        Me.TextBox_SB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB3.Location = New System.Drawing.Point(182, 133)
        Me.TextBox_SB3.Name = "TextBox_SB3"
        Me.TextBox_SB3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB3.TabIndex = 88
        Me.TextBox_SB3.Text = "0"
        Me.TextBox_SB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_B
        '
        Me.GroupBox_B.Controls.Add(Me.Label121)
        Me.GroupBox_B.Controls.Add(Me.Label3)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PFC2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PFA2)
        Me.GroupBox_B.Controls.Add(Me.Label122)
        Me.GroupBox_B.Controls.Add(Me.Label25)
        Me.GroupBox_B.Controls.Add(Me.TextBox_SC2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_Sa2)
        Me.GroupBox_B.Controls.Add(Me.Label123)
        Me.GroupBox_B.Controls.Add(Me.Label26)
        Me.GroupBox_B.Controls.Add(Me.TextBox_QC2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_Qa2)
        Me.GroupBox_B.Controls.Add(Me.Label124)
        Me.GroupBox_B.Controls.Add(Me.Label27)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PC2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_Pa2)
        Me.GroupBox_B.Controls.Add(Me.Label125)
        Me.GroupBox_B.Controls.Add(Me.Label28)
        Me.GroupBox_B.Controls.Add(Me.TextBox_VC2)
        Me.GroupBox_B.Controls.Add(Me.Label30)
        Me.GroupBox_B.Controls.Add(Me.Label126)
        Me.GroupBox_B.Controls.Add(Me.TextBox_Va2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_IC2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_Ia2)
        Me.GroupBox_B.Controls.Add(Me.Label127)
        Me.GroupBox_B.Controls.Add(Me.TextBox_VB2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PFB2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_IB2)
        Me.GroupBox_B.Controls.Add(Me.Label128)
        Me.GroupBox_B.Controls.Add(Me.Label132)
        Me.GroupBox_B.Controls.Add(Me.TextBox_SB2)
        Me.GroupBox_B.Controls.Add(Me.Label131)
        Me.GroupBox_B.Controls.Add(Me.Label129)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PB2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_QB2)
        Me.GroupBox_B.Controls.Add(Me.Label130)
        Me.GroupBox_B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_B.Location = New System.Drawing.Point(413, 6)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Size = New System.Drawing.Size(398, 196)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Honeydew
        Me.Label121.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label121.Location = New System.Drawing.Point(271, 165)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(48, 16)
        Me.Label121.TabIndex = 77
        Me.Label121.Text = "PF6："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(9, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "PF4："
        '
        'TextBox_PFC2
        '
        Me.TextBox_PFC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC2.Location = New System.Drawing.Point(319, 165)
        Me.TextBox_PFC2.Name = "TextBox_PFC2"
        Me.TextBox_PFC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFC2.TabIndex = 78
        Me.TextBox_PFC2.Text = "0"
        Me.TextBox_PFC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PFA2
        '
        Me.TextBox_PFA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA2.Location = New System.Drawing.Point(58, 165)
        Me.TextBox_PFA2.Name = "TextBox_PFA2"
        Me.TextBox_PFA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA2.TabIndex = 30
        Me.TextBox_PFA2.Text = "0"
        Me.TextBox_PFA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Honeydew
        Me.Label122.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label122.Location = New System.Drawing.Point(271, 139)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(40, 16)
        Me.Label122.TabIndex = 75
        Me.Label122.Text = "S6："
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.Location = New System.Drawing.Point(9, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 16)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "S4："
        '
        'TextBox_SC2
        '
        Me.TextBox_SC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC2.Location = New System.Drawing.Point(317, 134)
        Me.TextBox_SC2.Name = "TextBox_SC2"
        Me.TextBox_SC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SC2.TabIndex = 76
        Me.TextBox_SC2.Text = "0"
        Me.TextBox_SC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Sa2
        '
        Me.TextBox_Sa2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Sa2.Location = New System.Drawing.Point(58, 136)
        Me.TextBox_Sa2.Name = "TextBox_Sa2"
        Me.TextBox_Sa2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Sa2.TabIndex = 28
        Me.TextBox_Sa2.Text = "0"
        Me.TextBox_Sa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Honeydew
        Me.Label123.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label123.Location = New System.Drawing.Point(271, 110)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(40, 16)
        Me.Label123.TabIndex = 73
        Me.Label123.Text = "Q6："
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.Label26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label26.Location = New System.Drawing.Point(9, 107)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 16)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "Q4："
        '
        'TextBox_QC2
        '
        Me.TextBox_QC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC2.Location = New System.Drawing.Point(319, 105)
        Me.TextBox_QC2.Name = "TextBox_QC2"
        Me.TextBox_QC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QC2.TabIndex = 74
        Me.TextBox_QC2.Text = "0"
        Me.TextBox_QC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Qa2
        '
        Me.TextBox_Qa2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Qa2.Location = New System.Drawing.Point(58, 106)
        Me.TextBox_Qa2.Name = "TextBox_Qa2"
        Me.TextBox_Qa2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Qa2.TabIndex = 26
        Me.TextBox_Qa2.Text = "0"
        Me.TextBox_Qa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Honeydew
        Me.Label124.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label124.Location = New System.Drawing.Point(271, 79)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(40, 16)
        Me.Label124.TabIndex = 71
        Me.Label124.Text = "P6："
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label27.Location = New System.Drawing.Point(9, 76)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 16)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Pa："
        '
        'TextBox_PC2
        '
        Me.TextBox_PC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC2.Location = New System.Drawing.Point(319, 75)
        Me.TextBox_PC2.Name = "TextBox_PC2"
        Me.TextBox_PC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PC2.TabIndex = 72
        Me.TextBox_PC2.Text = "0"
        Me.TextBox_PC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Pa2
        '
        Me.TextBox_Pa2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Pa2.Location = New System.Drawing.Point(58, 75)
        Me.TextBox_Pa2.Name = "TextBox_Pa2"
        Me.TextBox_Pa2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Pa2.TabIndex = 24
        Me.TextBox_Pa2.Text = "0"
        Me.TextBox_Pa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Honeydew
        Me.Label125.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label125.Location = New System.Drawing.Point(271, 22)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(40, 16)
        Me.Label125.TabIndex = 67
        Me.Label125.Text = "V6："
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        Me.Label28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(9, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "V4："
        '
        'TextBox_VC2
        '
        Me.TextBox_VC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC2.Location = New System.Drawing.Point(319, 18)
        Me.TextBox_VC2.Name = "TextBox_VC2"
        Me.TextBox_VC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC2.TabIndex = 68
        Me.TextBox_VC2.Text = "0"
        Me.TextBox_VC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(9, 47)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 16)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "I4："
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Honeydew
        Me.Label126.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label126.Location = New System.Drawing.Point(271, 50)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(40, 16)
        Me.Label126.TabIndex = 69
        Me.Label126.Text = "I6："
        '
        'TextBox_Va2
        '
        Me.TextBox_Va2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Va2.Location = New System.Drawing.Point(58, 15)
        Me.TextBox_Va2.Name = "TextBox_Va2"
        Me.TextBox_Va2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Va2.TabIndex = 24
        Me.TextBox_Va2.Text = "0"
        Me.TextBox_Va2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IC2
        '
        Me.TextBox_IC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC2.Location = New System.Drawing.Point(319, 46)
        Me.TextBox_IC2.Name = "TextBox_IC2"
        Me.TextBox_IC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC2.TabIndex = 70
        Me.TextBox_IC2.Text = "0"
        Me.TextBox_IC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Ia2
        '
        Me.TextBox_Ia2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Ia2.Location = New System.Drawing.Point(58, 46)
        Me.TextBox_Ia2.Name = "TextBox_Ia2"
        Me.TextBox_Ia2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Ia2.TabIndex = 22
        Me.TextBox_Ia2.Text = "0"
        Me.TextBox_Ia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Honeydew
        Me.Label127.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label127.Location = New System.Drawing.Point(139, 165)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(48, 16)
        Me.Label127.TabIndex = 65
        Me.Label127.Text = "PF5："
        '
        'TextBox_VB2
        '
        Me.TextBox_VB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB2.Location = New System.Drawing.Point(187, 18)
        Me.TextBox_VB2.Name = "TextBox_VB2"
        Me.TextBox_VB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB2.TabIndex = 56
        Me.TextBox_VB2.Text = "0"
        Me.TextBox_VB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PFB2
        '
        Me.TextBox_PFB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB2.Location = New System.Drawing.Point(187, 165)
        Me.TextBox_PFB2.Name = "TextBox_PFB2"
    End Sub

End Class
