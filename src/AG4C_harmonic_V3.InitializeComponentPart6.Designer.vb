Partial Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()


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
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "电压Va："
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
        Me.Button4.Location = New System.Drawing.Point(361, 411)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.RadioButton_PA2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PC2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PB2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PFA2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PFC2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PFB2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IA2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IC2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IB2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VA2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VC2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VB2)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PFA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PFC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PFB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VA)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(480, 312)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(419, 124)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "单路校准"
        '
        'RadioButton_PA2
        '
        Me.RadioButton_PA2.AutoSize = True
        Me.RadioButton_PA2.Location = New System.Drawing.Point(206, 70)
        Me.RadioButton_PA2.Name = "RadioButton_PA2"
        Me.RadioButton_PA2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PA2.TabIndex = 43
        Me.RadioButton_PA2.TabStop = True
        Me.RadioButton_PA2.Text = "A2功率"
        Me.RadioButton_PA2.UseVisualStyleBackColor = True
        '
        'RadioButton_PC2
        '
        Me.RadioButton_PC2.AutoSize = True
        Me.RadioButton_PC2.Location = New System.Drawing.Point(343, 70)
        Me.RadioButton_PC2.Name = "RadioButton_PC2"
        Me.RadioButton_PC2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PC2.TabIndex = 42
        Me.RadioButton_PC2.TabStop = True
        Me.RadioButton_PC2.Text = "C2功率"
        Me.RadioButton_PC2.UseVisualStyleBackColor = True
        '
        'RadioButton_PB2
        '
        Me.RadioButton_PB2.AutoSize = True
        Me.RadioButton_PB2.Location = New System.Drawing.Point(276, 70)
        Me.RadioButton_PB2.Name = "RadioButton_PB2"
        Me.RadioButton_PB2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PB2.TabIndex = 41
        Me.RadioButton_PB2.TabStop = True
        Me.RadioButton_PB2.Text = "B2功率"
        Me.RadioButton_PB2.UseVisualStyleBackColor = True
        '
        'RadioButton_PFA2
        '
        Me.RadioButton_PFA2.AutoSize = True
        Me.RadioButton_PFA2.Location = New System.Drawing.Point(206, 96)
        Me.RadioButton_PFA2.Name = "RadioButton_PFA2"
        Me.RadioButton_PFA2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PFA2.TabIndex = 40
        Me.RadioButton_PFA2.TabStop = True
        Me.RadioButton_PFA2.Text = "A2相位"
        Me.RadioButton_PFA2.UseVisualStyleBackColor = True
        '
        'RadioButton_PFC2
        '
        Me.RadioButton_PFC2.AutoSize = True
        Me.RadioButton_PFC2.Location = New System.Drawing.Point(343, 96)
        Me.RadioButton_PFC2.Name = "RadioButton_PFC2"
        Me.RadioButton_PFC2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PFC2.TabIndex = 39
        Me.RadioButton_PFC2.TabStop = True
        Me.RadioButton_PFC2.Text = "C2相位"
        Me.RadioButton_PFC2.UseVisualStyleBackColor = True
        '
        'RadioButton_PFB2
        '
        Me.RadioButton_PFB2.AutoSize = True
        Me.RadioButton_PFB2.Location = New System.Drawing.Point(276, 96)
        Me.RadioButton_PFB2.Name = "RadioButton_PFB2"
        Me.RadioButton_PFB2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PFB2.TabIndex = 38
        Me.RadioButton_PFB2.TabStop = True
        Me.RadioButton_PFB2.Text = "B2相位"
        Me.RadioButton_PFB2.UseVisualStyleBackColor = True
        '
        'RadioButton_IA2
        '
        Me.RadioButton_IA2.AutoSize = True
        Me.RadioButton_IA2.Location = New System.Drawing.Point(206, 46)
        Me.RadioButton_IA2.Name = "RadioButton_IA2"
        Me.RadioButton_IA2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_IA2.TabIndex = 37
        Me.RadioButton_IA2.TabStop = True
        Me.RadioButton_IA2.Text = "A2电流"
        Me.RadioButton_IA2.UseVisualStyleBackColor = True
        '
        'RadioButton_IC2
        '
        Me.RadioButton_IC2.AutoSize = True
        Me.RadioButton_IC2.Location = New System.Drawing.Point(343, 46)
        Me.RadioButton_IC2.Name = "RadioButton_IC2"
        Me.RadioButton_IC2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_IC2.TabIndex = 36
        Me.RadioButton_IC2.TabStop = True
        Me.RadioButton_IC2.Text = "C2电流"
        Me.RadioButton_IC2.UseVisualStyleBackColor = True
        '
        'RadioButton_IB2
        '
        Me.RadioButton_IB2.AutoSize = True
        Me.RadioButton_IB2.Location = New System.Drawing.Point(276, 46)
        Me.RadioButton_IB2.Name = "RadioButton_IB2"
        Me.RadioButton_IB2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_IB2.TabIndex = 35
        Me.RadioButton_IB2.TabStop = True
        Me.RadioButton_IB2.Text = "B2电流"
        Me.RadioButton_IB2.UseVisualStyleBackColor = True
        '
        'RadioButton_VA2
        '
        Me.RadioButton_VA2.AutoSize = True
        Me.RadioButton_VA2.Location = New System.Drawing.Point(206, 22)
        Me.RadioButton_VA2.Name = "RadioButton_VA2"
        Me.RadioButton_VA2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_VA2.TabIndex = 34
        Me.RadioButton_VA2.TabStop = True
        Me.RadioButton_VA2.Text = "A2电压"
        Me.RadioButton_VA2.UseVisualStyleBackColor = True
        '
        'RadioButton_VC2
        '
        Me.RadioButton_VC2.AutoSize = True
        Me.RadioButton_VC2.Location = New System.Drawing.Point(343, 22)
        Me.RadioButton_VC2.Name = "RadioButton_VC2"
        Me.RadioButton_VC2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_VC2.TabIndex = 33
        Me.RadioButton_VC2.TabStop = True
        Me.RadioButton_VC2.Text = "C2电压"
        Me.RadioButton_VC2.UseVisualStyleBackColor = True
        '
        'RadioButton_VB2
        '
        Me.RadioButton_VB2.AutoSize = True
        Me.RadioButton_VB2.Location = New System.Drawing.Point(276, 22)
        Me.RadioButton_VB2.Name = "RadioButton_VB2"
        Me.RadioButton_VB2.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_VB2.TabIndex = 32
        Me.RadioButton_VB2.TabStop = True
        Me.RadioButton_VB2.Text = "B2电压"
        Me.RadioButton_VB2.UseVisualStyleBackColor = True
        '
        'RadioButton_PA
        '
        Me.RadioButton_PA.AutoSize = True
        Me.RadioButton_PA.Location = New System.Drawing.Point(6, 70)
        Me.RadioButton_PA.Name = "RadioButton_PA"
        Me.RadioButton_PA.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PA.TabIndex = 30
        Me.RadioButton_PA.TabStop = True
        Me.RadioButton_PA.Text = "A1功率"
        Me.RadioButton_PA.UseVisualStyleBackColor = True
        '
        'RadioButton_PC
        '
        Me.RadioButton_PC.AutoSize = True
        Me.RadioButton_PC.Location = New System.Drawing.Point(139, 70)
        Me.RadioButton_PC.Name = "RadioButton_PC"
        Me.RadioButton_PC.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PC.TabIndex = 29
        Me.RadioButton_PC.TabStop = True
        Me.RadioButton_PC.Text = "C1功率"
        Me.RadioButton_PC.UseVisualStyleBackColor = True
        '
        'RadioButton_PB
        '
        Me.RadioButton_PB.AutoSize = True
        Me.RadioButton_PB.Location = New System.Drawing.Point(72, 70)
        Me.RadioButton_PB.Name = "RadioButton_PB"
        Me.RadioButton_PB.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PB.TabIndex = 28
        Me.RadioButton_PB.TabStop = True
        Me.RadioButton_PB.Text = "B1功率"
        Me.RadioButton_PB.UseVisualStyleBackColor = True
        '
        'RadioButton_PFA
        '
        Me.RadioButton_PFA.AutoSize = True
        Me.RadioButton_PFA.Location = New System.Drawing.Point(6, 96)
        Me.RadioButton_PFA.Name = "RadioButton_PFA"
        Me.RadioButton_PFA.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PFA.TabIndex = 27
        Me.RadioButton_PFA.TabStop = True
        Me.RadioButton_PFA.Text = "A1相位"
        Me.RadioButton_PFA.UseVisualStyleBackColor = True
        '
        'RadioButton_PFC
        '
        Me.RadioButton_PFC.AutoSize = True
        Me.RadioButton_PFC.Location = New System.Drawing.Point(139, 96)
        Me.RadioButton_PFC.Name = "RadioButton_PFC"
        Me.RadioButton_PFC.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PFC.TabIndex = 26
        Me.RadioButton_PFC.TabStop = True
        Me.RadioButton_PFC.Text = "C1相位"
        Me.RadioButton_PFC.UseVisualStyleBackColor = True
        '
        'RadioButton_PFB
        '
        Me.RadioButton_PFB.AutoSize = True
        Me.RadioButton_PFB.Location = New System.Drawing.Point(72, 96)
        Me.RadioButton_PFB.Name = "RadioButton_PFB"
        Me.RadioButton_PFB.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_PFB.TabIndex = 25
        Me.RadioButton_PFB.TabStop = True
        Me.RadioButton_PFB.Text = "B1相位"
        Me.RadioButton_PFB.UseVisualStyleBackColor = True
        '
        'RadioButton_IA
        '
        Me.RadioButton_IA.AutoSize = True
        Me.RadioButton_IA.Location = New System.Drawing.Point(6, 46)
        Me.RadioButton_IA.Name = "RadioButton_IA"
        Me.RadioButton_IA.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_IA.TabIndex = 24
        Me.RadioButton_IA.TabStop = True
        Me.RadioButton_IA.Text = "A1电流"
        Me.RadioButton_IA.UseVisualStyleBackColor = True
        '
        'RadioButton_IC
        '
        Me.RadioButton_IC.AutoSize = True
        Me.RadioButton_IC.Location = New System.Drawing.Point(139, 46)
        Me.RadioButton_IC.Name = "RadioButton_IC"
        Me.RadioButton_IC.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_IC.TabIndex = 23
        Me.RadioButton_IC.TabStop = True
        Me.RadioButton_IC.Text = "C1电流"
        Me.RadioButton_IC.UseVisualStyleBackColor = True
        '
        'RadioButton_IB
        '
        Me.RadioButton_IB.AutoSize = True
        Me.RadioButton_IB.Location = New System.Drawing.Point(72, 46)
        Me.RadioButton_IB.Name = "RadioButton_IB"
        Me.RadioButton_IB.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_IB.TabIndex = 22
        Me.RadioButton_IB.TabStop = True
        Me.RadioButton_IB.Text = "B1电流"
        Me.RadioButton_IB.UseVisualStyleBackColor = True
        '
        'RadioButton_VC
        '
        Me.RadioButton_VC.AutoSize = True
        Me.RadioButton_VC.Location = New System.Drawing.Point(139, 22)
        Me.RadioButton_VC.Name = "RadioButton_VC"
        Me.RadioButton_VC.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_VC.TabIndex = 20
        Me.RadioButton_VC.TabStop = True
        Me.RadioButton_VC.Text = "C1电压"
        Me.RadioButton_VC.UseVisualStyleBackColor = True
        '
        'RadioButton_VB
        '
        Me.RadioButton_VB.AutoSize = True
        Me.RadioButton_VB.Location = New System.Drawing.Point(72, 22)
        Me.RadioButton_VB.Name = "RadioButton_VB"
        Me.RadioButton_VB.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_VB.TabIndex = 19
        Me.RadioButton_VB.TabStop = True
        Me.RadioButton_VB.Text = "B1电压"
        Me.RadioButton_VB.UseVisualStyleBackColor = True
        '
        'RadioButton_VA
        '
        Me.RadioButton_VA.AutoSize = True
        Me.RadioButton_VA.Checked = True
        Me.RadioButton_VA.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton_VA.Name = "RadioButton_VA"
        Me.RadioButton_VA.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton_VA.TabIndex = 18
        Me.RadioButton_VA.TabStop = True
        Me.RadioButton_VA.Text = "A1电压"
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
        Me.TextBox_sendtime.Text = "500"
        Me.TextBox_sendtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(4, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        Me.Label4.Visible = False
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(361, 377)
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
        Me.Button_hand_cal.Location = New System.Drawing.Point(371, 312)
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
        Me.Button_max.Location = New System.Drawing.Point(117, 312)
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
        Me.TabControl1.Controls.Add(Me.TabPage_other)
        Me.TabControl1.Controls.Add(Me.TabPage_har)
        Me.TabControl1.Controls.Add(Me.TabPage_maxmin)
        Me.TabControl1.Controls.Add(Me.TabPage_com)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(925, 471)
        Me.TabControl1.TabIndex = 21
        '
        'AG4C_harmonic_V3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(925, 476)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "AG4C_harmonic_V3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JP23(V3.0)三相四线组合变送器"
        Me.TabPage_com.ResumeLayout(False)
        Me.TabPage_com.PerformLayout()
        Me.TabPage_maxmin.ResumeLayout(False)
        Me.GroupBox_QC.ResumeLayout(False)
        Me.GroupBox_QC.PerformLayout()
        Me.GroupBox_QB.ResumeLayout(False)
        Me.GroupBox_QB.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox_QA.ResumeLayout(False)
        Me.GroupBox_QA.PerformLayout()
        Me.GroupBox_PC.ResumeLayout(False)
        Me.GroupBox_PC.PerformLayout()
        Me.GroupBox_PB.ResumeLayout(False)
        Me.GroupBox_PB.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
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
        Me.GroupBox_VB.ResumeLayout(False)
        Me.GroupBox_VB.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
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
        Me.GroupBox_IB.ResumeLayout(False)
        Me.GroupBox_IB.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_IA.ResumeLayout(False)
        Me.GroupBox_IA.PerformLayout()
        Me.TabPage_other.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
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
        Me.GroupBox_B.ResumeLayout(False)
        Me.GroupBox_B.PerformLayout()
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
