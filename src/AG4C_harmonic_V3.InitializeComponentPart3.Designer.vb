Partial Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_minva
        '
        Me.TextBox_minva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Label57.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label79.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label80.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label81.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label15.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label16.BackColor = System.Drawing.Color.Honeydew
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
        Me.Button_clr_zero.Location = New System.Drawing.Point(722, 393)
        Me.Button_clr_zero.Name = "Button_clr_zero"
        Me.Button_clr_zero.Size = New System.Drawing.Size(139, 23)
        Me.Button_clr_zero.TabIndex = 16
        Me.Button_clr_zero.Text = "清零所有数据"
        Me.Button_clr_zero.UseVisualStyleBackColor = False
        Me.Button_clr_zero.Visible = False
        '
        'GroupBox_IB
        '
        Me.GroupBox_IB.Controls.Add(Me.GroupBox5)
        Me.GroupBox_IB.Controls.Add(Me.TextBox_avgib)
        Me.GroupBox_IB.Controls.Add(Me.Label9)
        Me.GroupBox_IB.Controls.Add(Me.TextBox_minib)
        Me.GroupBox_IB.Controls.Add(Me.Label10)
        Me.GroupBox_IB.Controls.Add(Me.TextBox_maxib)
        Me.GroupBox_IB.Controls.Add(Me.Label11)
        Me.GroupBox_IB.Location = New System.Drawing.Point(143, 8)
        Me.GroupBox_IB.Name = "GroupBox_IB"
        Me.GroupBox_IB.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_IB.TabIndex = 14
        Me.GroupBox_IB.TabStop = False
        Me.GroupBox_IB.Text = "B相电流:"
        Me.GroupBox_IB.Visible = False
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
        Me.TextBox8.Location = New System.Drawing.Point(72, 66)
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
        Me.TextBox9.Location = New System.Drawing.Point(72, 30)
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
        'TextBox_avgib
        '
        Me.TextBox_avgib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgib.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgib.Name = "TextBox_avgib"
        Me.TextBox_avgib.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgib.TabIndex = 13
        Me.TextBox_avgib.Text = "0"
        Me.TextBox_avgib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minib
        '
        Me.TextBox_minib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minib.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minib.Name = "TextBox_minib"
        Me.TextBox_minib.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minib.TabIndex = 11
        Me.TextBox_minib.Text = "0"
        Me.TextBox_minib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxib
        '
        Me.TextBox_maxib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxib.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxib.Name = "TextBox_maxib"
        Me.TextBox_maxib.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxib.TabIndex = 9
        Me.TextBox_maxib.Text = "0"
        Me.TextBox_maxib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Label8.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label7.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label6.BackColor = System.Drawing.Color.Honeydew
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
        Me.TabPage_other.Controls.Add(Me.GroupBox13)
        Me.TabPage_other.Controls.Add(Me.GroupBox12)
        Me.TabPage_other.Controls.Add(Me.GroupBox11)
        Me.TabPage_other.Controls.Add(Me.GroupBox4)
        Me.TabPage_other.Controls.Add(Me.GroupBox8)
        Me.TabPage_other.Controls.Add(Me.GroupBox22)
        Me.TabPage_other.Controls.Add(Me.GroupBox9)
        Me.TabPage_other.Controls.Add(Me.GroupBox10)
        Me.TabPage_other.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_other.Name = "TabPage_other"
        Me.TabPage_other.Size = New System.Drawing.Size(917, 441)
        Me.TabPage_other.TabIndex = 4
        Me.TabPage_other.Text = "第二回路"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button_realay4_off)
        Me.GroupBox13.Controls.Add(Me.Button_realay4_on)
        Me.GroupBox13.Location = New System.Drawing.Point(299, 205)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(118, 96)
        Me.GroupBox13.TabIndex = 99
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "继电器4"
        '
        'Button_realay4_off
        '
        Me.Button_realay4_off.Location = New System.Drawing.Point(4, 58)
        Me.Button_realay4_off.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_realay4_off.Name = "Button_realay4_off"
        Me.Button_realay4_off.Size = New System.Drawing.Size(106, 22)
        Me.Button_realay4_off.TabIndex = 97
        Me.Button_realay4_off.Text = "关"
        Me.Button_realay4_off.UseVisualStyleBackColor = True
        '
        'Button_realay4_on
        '
        Me.Button_realay4_on.Location = New System.Drawing.Point(4, 23)
        Me.Button_realay4_on.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_realay4_on.Name = "Button_realay4_on"
        Me.Button_realay4_on.Size = New System.Drawing.Size(106, 22)
        Me.Button_realay4_on.TabIndex = 96
        Me.Button_realay4_on.Text = "开"
        Me.Button_realay4_on.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button_realay3_off)
        Me.GroupBox12.Controls.Add(Me.Button_realay3_on)
        Me.GroupBox12.Location = New System.Drawing.Point(146, 205)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(118, 96)
        Me.GroupBox12.TabIndex = 98
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "继电器3"
        '
        'Button_realay3_off
        '
        Me.Button_realay3_off.Location = New System.Drawing.Point(4, 58)
        Me.Button_realay3_off.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_realay3_off.Name = "Button_realay3_off"
        Me.Button_realay3_off.Size = New System.Drawing.Size(106, 22)
        Me.Button_realay3_off.TabIndex = 97
        Me.Button_realay3_off.Text = "关"
        Me.Button_realay3_off.UseVisualStyleBackColor = True
        '
        'Button_realay3_on
        '
        Me.Button_realay3_on.Location = New System.Drawing.Point(4, 23)
        Me.Button_realay3_on.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_realay3_on.Name = "Button_realay3_on"
        Me.Button_realay3_on.Size = New System.Drawing.Size(106, 22)
        Me.Button_realay3_on.TabIndex = 96
        Me.Button_realay3_on.Text = "开"
        Me.Button_realay3_on.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button_realay2_off)
        Me.GroupBox11.Controls.Add(Me.Button_realay2_on)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 205)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(118, 96)
        Me.GroupBox11.TabIndex = 97
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "继电器2"
        '
        'Button_realay2_off
        '
        Me.Button_realay2_off.Location = New System.Drawing.Point(4, 58)
        Me.Button_realay2_off.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_realay2_off.Name = "Button_realay2_off"
        Me.Button_realay2_off.Size = New System.Drawing.Size(106, 22)
        Me.Button_realay2_off.TabIndex = 97
        Me.Button_realay2_off.Text = "关"
        Me.Button_realay2_off.UseVisualStyleBackColor = True
        '
        'Button_realay2_on
        '
        Me.Button_realay2_on.Location = New System.Drawing.Point(4, 23)
        Me.Button_realay2_on.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_realay2_on.Name = "Button_realay2_on"
        Me.Button_realay2_on.Size = New System.Drawing.Size(106, 22)
        Me.Button_realay2_on.TabIndex = 96
        Me.Button_realay2_on.Text = "开"
        Me.Button_realay2_on.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label143)
        Me.GroupBox4.Controls.Add(Me.TextBox_PFA2)
        Me.GroupBox4.Controls.Add(Me.Label144)
        Me.GroupBox4.Controls.Add(Me.TextBox_SA2)
        Me.GroupBox4.Controls.Add(Me.Label145)
        Me.GroupBox4.Controls.Add(Me.TextBox_QA2)
        Me.GroupBox4.Controls.Add(Me.Label146)
        Me.GroupBox4.Controls.Add(Me.TextBox_PA2)
        Me.GroupBox4.Controls.Add(Me.Label147)
        Me.GroupBox4.Controls.Add(Me.TextBox_VA2)
        Me.GroupBox4.Controls.Add(Me.Label148)
        Me.GroupBox4.Controls.Add(Me.TextBox_IA2)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(211, 196)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "A2相"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Honeydew
        Me.Label143.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label143.Location = New System.Drawing.Point(6, 165)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(112, 16)
        Me.Label143.TabIndex = 29
        Me.Label143.Text = "功率因数PFa："
        '
        'TextBox_PFA2
        '
        Me.TextBox_PFA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA2.Location = New System.Drawing.Point(126, 164)
        Me.TextBox_PFA2.Name = "TextBox_PFA2"
        Me.TextBox_PFA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA2.TabIndex = 30
        Me.TextBox_PFA2.Text = "0"
        Me.TextBox_PFA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Honeydew
        Me.Label144.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label144.Location = New System.Drawing.Point(6, 139)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(104, 16)
        Me.Label144.TabIndex = 27
        Me.Label144.Text = "视在功率Sa："
        '
        'TextBox_SA2
        '
        Me.TextBox_SA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA2.Location = New System.Drawing.Point(126, 138)
        Me.TextBox_SA2.Name = "TextBox_SA2"
        Me.TextBox_SA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA2.TabIndex = 28
        Me.TextBox_SA2.Text = "0"
        Me.TextBox_SA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Honeydew
        Me.Label145.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label145.Location = New System.Drawing.Point(6, 110)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(104, 16)
        Me.Label145.TabIndex = 25
        Me.Label145.Text = "无功功率Qa："
        '
        'TextBox_QA2
        '
        Me.TextBox_QA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA2.Location = New System.Drawing.Point(126, 107)
        Me.TextBox_QA2.Name = "TextBox_QA2"
        Me.TextBox_QA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA2.TabIndex = 26
        Me.TextBox_QA2.Text = "0"
        Me.TextBox_QA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Honeydew
        Me.Label146.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label146.Location = New System.Drawing.Point(6, 79)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(104, 16)
        Me.Label146.TabIndex = 23
        Me.Label146.Text = "有功功率Pa："
        '
        'TextBox_PA2
        '
        Me.TextBox_PA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA2.Location = New System.Drawing.Point(126, 74)
        Me.TextBox_PA2.Name = "TextBox_PA2"
        Me.TextBox_PA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA2.TabIndex = 24
        Me.TextBox_PA2.Text = "0"
        Me.TextBox_PA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Honeydew
        Me.Label147.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label147.Location = New System.Drawing.Point(6, 22)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(72, 16)
        Me.Label147.TabIndex = 7
        Me.Label147.Text = "电压Va："
        '
        'TextBox_VA2
        '
        Me.TextBox_VA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA2.Location = New System.Drawing.Point(126, 14)
        Me.TextBox_VA2.Name = "TextBox_VA2"
        Me.TextBox_VA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA2.TabIndex = 8
        Me.TextBox_VA2.Text = "0"
        Me.TextBox_VA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Honeydew
        Me.Label148.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label148.Location = New System.Drawing.Point(6, 50)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(72, 16)
        Me.Label148.TabIndex = 21
        Me.Label148.Text = "电流Ia："
        '
        'TextBox_IA2
        '
        Me.TextBox_IA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA2.Location = New System.Drawing.Point(126, 45)
        Me.TextBox_IA2.Name = "TextBox_IA2"
        Me.TextBox_IA2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA2.TabIndex = 22
        Me.TextBox_IA2.Text = "0"
        Me.TextBox_IA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label110)
        Me.GroupBox8.Controls.Add(Me.TextBox_u4)
        Me.GroupBox8.Controls.Add(Me.Label150)
        Me.GroupBox8.Controls.Add(Me.TextBox_UC2NKWH)
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.TextBox_UC2FKWH)
        Me.GroupBox8.Controls.Add(Me.Label149)
        Me.GroupBox8.Controls.Add(Me.TextBox_UB2NKWH)
        Me.GroupBox8.Controls.Add(Me.Label136)
        Me.GroupBox8.Controls.Add(Me.TextBox_UA2NKWH)
        Me.GroupBox8.Controls.Add(Me.Label154)
        Me.GroupBox8.Controls.Add(Me.TextBox_UB2FKWH)
        Me.GroupBox8.Controls.Add(Me.Label155)
        Me.GroupBox8.Controls.Add(Me.TextBox_F2)
        Me.GroupBox8.Controls.Add(Me.Label156)
        Me.GroupBox8.Controls.Add(Me.TextBox_UA2FKWH)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox8.Location = New System.Drawing.Point(647, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(266, 285)
        Me.GroupBox8.TabIndex = 35
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "总和"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Honeydew
        Me.Label110.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label110.Location = New System.Drawing.Point(11, 54)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 16)
        Me.Label110.TabIndex = 47
        Me.Label110.Text = "U4电压："
        '
        'TextBox_u4
        '
        Me.TextBox_u4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_u4.Location = New System.Drawing.Point(156, 52)
        Me.TextBox_u4.Name = "TextBox_u4"
        Me.TextBox_u4.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_u4.TabIndex = 48
        Me.TextBox_u4.Text = "0"
        Me.TextBox_u4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Honeydew
        Me.Label150.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label150.Location = New System.Drawing.Point(14, 221)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(136, 16)
        Me.Label150.TabIndex = 43
        Me.Label150.Text = "UC反向无功电能："
        '
        'TextBox_UC2NKWH
        '
        Me.TextBox_UC2NKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UC2NKWH.Location = New System.Drawing.Point(156, 221)
        Me.TextBox_UC2NKWH.Name = "TextBox_UC2NKWH"
        Me.TextBox_UC2NKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UC2NKWH.TabIndex = 44
        Me.TextBox_UC2NKWH.Text = "0"
        Me.TextBox_UC2NKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Honeydew
        Me.Label127.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label127.Location = New System.Drawing.Point(14, 139)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(136, 16)
        Me.Label127.TabIndex = 41
        Me.Label127.Text = "UC正向有功电能："
        '
        'TextBox_UC2FKWH
        '
        Me.TextBox_UC2FKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UC2FKWH.Location = New System.Drawing.Point(156, 138)
        Me.TextBox_UC2FKWH.Name = "TextBox_UC2FKWH"
        Me.TextBox_UC2FKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UC2FKWH.TabIndex = 42
        Me.TextBox_UC2FKWH.Text = "0"
        Me.TextBox_UC2FKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Honeydew
        Me.Label149.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label149.Location = New System.Drawing.Point(14, 191)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(136, 16)
        Me.Label149.TabIndex = 39
        Me.Label149.Text = "UB反向无功电能："
        '
        'TextBox_UB2NKWH
        '
        Me.TextBox_UB2NKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UB2NKWH.Location = New System.Drawing.Point(156, 191)
        Me.TextBox_UB2NKWH.Name = "TextBox_UB2NKWH"
        Me.TextBox_UB2NKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UB2NKWH.TabIndex = 40
        Me.TextBox_UB2NKWH.Text = "0"
        Me.TextBox_UB2NKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Honeydew
        Me.Label136.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label136.Location = New System.Drawing.Point(14, 165)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(136, 16)
        Me.Label136.TabIndex = 37
        Me.Label136.Text = "UA反向无功电能："
        '
        'TextBox_UA2NKWH
        '
        Me.TextBox_UA2NKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UA2NKWH.Location = New System.Drawing.Point(157, 165)
        Me.TextBox_UA2NKWH.Name = "TextBox_UA2NKWH"
        Me.TextBox_UA2NKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UA2NKWH.TabIndex = 38
        Me.TextBox_UA2NKWH.Text = "0"
        Me.TextBox_UA2NKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Honeydew
        Me.Label154.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label154.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label154.Location = New System.Drawing.Point(14, 111)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(136, 16)
        Me.Label154.TabIndex = 35
        Me.Label154.Text = "UB正向有功电能："
        '
        'TextBox_UB2FKWH
        '
        Me.TextBox_UB2FKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UB2FKWH.Location = New System.Drawing.Point(156, 110)
        Me.TextBox_UB2FKWH.Name = "TextBox_UB2FKWH"
        Me.TextBox_UB2FKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UB2FKWH.TabIndex = 36
        Me.TextBox_UB2FKWH.Text = "0"
        Me.TextBox_UB2FKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Honeydew
        Me.Label155.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label155.Location = New System.Drawing.Point(15, 253)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(64, 16)
        Me.Label155.TabIndex = 31
        Me.Label155.Text = "频率F："
        '
        'TextBox_F2
        '
        Me.TextBox_F2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F2.Location = New System.Drawing.Point(156, 252)
        Me.TextBox_F2.Name = "TextBox_F2"
        Me.TextBox_F2.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_F2.TabIndex = 32
        Me.TextBox_F2.Text = "0"
        Me.TextBox_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Honeydew
        Me.Label156.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label156.Location = New System.Drawing.Point(15, 82)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(136, 16)
        Me.Label156.TabIndex = 33
        Me.Label156.Text = "UA正向有功电能："
        '
        'TextBox_UA2FKWH
        '
        Me.TextBox_UA2FKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_UA2FKWH.Location = New System.Drawing.Point(156, 81)
        Me.TextBox_UA2FKWH.Name = "TextBox_UA2FKWH"
        Me.TextBox_UA2FKWH.Size = New System.Drawing.Size(108, 23)
        Me.TextBox_UA2FKWH.TabIndex = 34
        Me.TextBox_UA2FKWH.Text = "0"
        Me.TextBox_UA2FKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RadioButton_dt3)
        Me.GroupBox22.Controls.Add(Me.RadioButton_jt3)
        Me.GroupBox22.Location = New System.Drawing.Point(537, 214)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(86, 61)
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
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label135)
        Me.GroupBox9.Controls.Add(Me.TextBox_PFC2)
        Me.GroupBox9.Controls.Add(Me.Label137)
        Me.GroupBox9.Controls.Add(Me.TextBox_SC2)
        Me.GroupBox9.Controls.Add(Me.Label119)
        Me.GroupBox9.Controls.Add(Me.TextBox_QC2)
        Me.GroupBox9.Controls.Add(Me.Label152)
        Me.GroupBox9.Controls.Add(Me.TextBox_PC2)
        Me.GroupBox9.Controls.Add(Me.Label151)
        Me.GroupBox9.Controls.Add(Me.TextBox_VC2)
        Me.GroupBox9.Controls.Add(Me.Label153)
        Me.GroupBox9.Controls.Add(Me.TextBox_IC2)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox9.Location = New System.Drawing.Point(442, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(199, 196)
        Me.GroupBox9.TabIndex = 34
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "C2相"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Honeydew
        Me.Label135.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label135.Location = New System.Drawing.Point(6, 165)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(112, 16)
        Me.Label135.TabIndex = 29
        Me.Label135.Text = "功率因数PFc："
        '
        'TextBox_PFC2
        '
        Me.TextBox_PFC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC2.Location = New System.Drawing.Point(120, 161)
        Me.TextBox_PFC2.Name = "TextBox_PFC2"
        Me.TextBox_PFC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFC2.TabIndex = 30
        Me.TextBox_PFC2.Text = "0"
        Me.TextBox_PFC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Honeydew
        Me.Label137.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label137.Location = New System.Drawing.Point(6, 138)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(104, 16)
        Me.Label137.TabIndex = 27
        Me.Label137.Text = "视在功率Sc："
        '
        'TextBox_SC2
        '
        Me.TextBox_SC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC2.Location = New System.Drawing.Point(120, 134)
        Me.TextBox_SC2.Name = "TextBox_SC2"
        Me.TextBox_SC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SC2.TabIndex = 28
        Me.TextBox_SC2.Text = "0"
        Me.TextBox_SC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Honeydew
        Me.Label119.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label119.Location = New System.Drawing.Point(6, 111)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(104, 16)
        Me.Label119.TabIndex = 25
        Me.Label119.Text = "无功功率Qc："
        '
        'TextBox_QC2
        '
        Me.TextBox_QC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC2.Location = New System.Drawing.Point(120, 104)
        Me.TextBox_QC2.Name = "TextBox_QC2"
        Me.TextBox_QC2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QC2.TabIndex = 26
        Me.TextBox_QC2.Text = "0"
        Me.TextBox_QC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Honeydew
    End Sub

End Class
