Partial Class AP32
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AP32))
        Label76.Size = New System.Drawing.Size(63, 14)
        Label76.TabIndex = 12
        Label76.Text = "平均值："
        '
        'TextBox_minq
        '
        TextBox_minq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_minq.Location = New System.Drawing.Point(62, 64)
        TextBox_minq.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_minq.Name = "TextBox_minq"
        TextBox_minq.Size = New System.Drawing.Size(70, 23)
        TextBox_minq.TabIndex = 11
        TextBox_minq.Text = "0"
        TextBox_minq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.BackColor = System.Drawing.Color.MediumTurquoise
        Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Label77.Location = New System.Drawing.Point(6, 66)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(63, 14)
        Label77.TabIndex = 10
        Label77.Text = "最小值："
        '
        'TextBox_maxq
        '
        TextBox_maxq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_maxq.Location = New System.Drawing.Point(62, 28)
        TextBox_maxq.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_maxq.Name = "TextBox_maxq"
        TextBox_maxq.Size = New System.Drawing.Size(70, 23)
        TextBox_maxq.TabIndex = 9
        TextBox_maxq.Text = "0"
        TextBox_maxq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.BackColor = System.Drawing.Color.MediumTurquoise
        Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Label78.Location = New System.Drawing.Point(6, 30)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(63, 14)
        Label78.TabIndex = 8
        Label78.Text = "最大值："
        '
        'GroupBox_VA
        '
        GroupBox_VA.Controls.Add(TextBox_avgva)
        GroupBox_VA.Controls.Add(Label42)
        GroupBox_VA.Controls.Add(TextBox_minva)
        GroupBox_VA.Controls.Add(Label56)
        GroupBox_VA.Controls.Add(TextBox_maxva)
        GroupBox_VA.Controls.Add(Label57)
        GroupBox_VA.Location = New System.Drawing.Point(437, 8)
        GroupBox_VA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_VA.Name = "GroupBox_VA"
        GroupBox_VA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_VA.Size = New System.Drawing.Size(132, 136)
        GroupBox_VA.TabIndex = 16
        GroupBox_VA.TabStop = False
        GroupBox_VA.Text = "A相电压:"
        GroupBox_VA.Visible = False
        '
        'TextBox_avgva
        '
        TextBox_avgva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_avgva.Location = New System.Drawing.Point(60, 102)
        TextBox_avgva.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_avgva.Name = "TextBox_avgva"
        TextBox_avgva.Size = New System.Drawing.Size(70, 23)
        TextBox_avgva.TabIndex = 13
        TextBox_avgva.Text = "0"
        TextBox_avgva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.BackColor = System.Drawing.Color.MediumTurquoise
        Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Label42.Location = New System.Drawing.Point(6, 106)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(63, 14)
        Label42.TabIndex = 12
        Label42.Text = "平均值："
        '
        'TextBox_minva
        '
        TextBox_minva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_minva.Location = New System.Drawing.Point(60, 64)
        TextBox_minva.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_minva.Name = "TextBox_minva"
        TextBox_minva.Size = New System.Drawing.Size(70, 23)
        TextBox_minva.TabIndex = 11
        TextBox_minva.Text = "0"
        TextBox_minva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.BackColor = System.Drawing.Color.MediumTurquoise
        Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Label56.Location = New System.Drawing.Point(6, 66)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(63, 14)
        Label56.TabIndex = 10
        Label56.Text = "最小值："
        '
        'TextBox_maxva
        '
        TextBox_maxva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_maxva.Location = New System.Drawing.Point(60, 28)
        TextBox_maxva.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_maxva.Name = "TextBox_maxva"
        TextBox_maxva.Size = New System.Drawing.Size(70, 23)
        TextBox_maxva.TabIndex = 9
        TextBox_maxva.Text = "0"
        TextBox_maxva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.BackColor = System.Drawing.Color.MediumTurquoise
        Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Label57.Location = New System.Drawing.Point(6, 30)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(63, 14)
        Label57.TabIndex = 8
        Label57.Text = "最大值："
        '
        'GroupBox_P
        '
        GroupBox_P.Controls.Add(TextBox_avgp)
        GroupBox_P.Controls.Add(Label79)
        GroupBox_P.Controls.Add(TextBox_minp)
        GroupBox_P.Controls.Add(Label80)
        GroupBox_P.Controls.Add(TextBox_maxp)
        GroupBox_P.Controls.Add(Label81)
        GroupBox_P.Location = New System.Drawing.Point(3, 294)
        GroupBox_P.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_P.Name = "GroupBox_P"
        GroupBox_P.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_P.Size = New System.Drawing.Size(132, 142)
        GroupBox_P.TabIndex = 19
        GroupBox_P.TabStop = False
        GroupBox_P.Text = "有功功率:"
        GroupBox_P.Visible = False
        '
        'TextBox_avgp
        '
        TextBox_avgp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_avgp.Location = New System.Drawing.Point(60, 102)
        TextBox_avgp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_avgp.Name = "TextBox_avgp"
        TextBox_avgp.Size = New System.Drawing.Size(70, 23)
        TextBox_avgp.TabIndex = 13
        TextBox_avgp.Text = "0"
        TextBox_avgp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.BackColor = System.Drawing.Color.MediumTurquoise
        Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Label79.Location = New System.Drawing.Point(6, 106)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(63, 14)
        Label79.TabIndex = 12
        Label79.Text = "平均值："
        '
        'TextBox_minp
        '
        TextBox_minp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_minp.Location = New System.Drawing.Point(60, 64)
        TextBox_minp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_minp.Name = "TextBox_minp"
        TextBox_minp.Size = New System.Drawing.Size(70, 23)
        TextBox_minp.TabIndex = 11
        TextBox_minp.Text = "0"
        TextBox_minp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.BackColor = System.Drawing.Color.MediumTurquoise
        Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Label80.Location = New System.Drawing.Point(6, 66)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(63, 14)
        Label80.TabIndex = 10
        Label80.Text = "最小值："
        '
        'TextBox_maxp
        '
        TextBox_maxp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_maxp.Location = New System.Drawing.Point(60, 28)
        TextBox_maxp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_maxp.Name = "TextBox_maxp"
        TextBox_maxp.Size = New System.Drawing.Size(70, 23)
        TextBox_maxp.TabIndex = 9
        TextBox_maxp.Text = "0"
        TextBox_maxp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.BackColor = System.Drawing.Color.MediumTurquoise
        Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Label81.Location = New System.Drawing.Point(6, 30)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(63, 14)
        Label81.TabIndex = 8
        Label81.Text = "最大值："
        '
        'GroupBox_IC
        '
        GroupBox_IC.Controls.Add(TextBox_avgic)
        GroupBox_IC.Controls.Add(Label15)
        GroupBox_IC.Controls.Add(TextBox_minic)
        GroupBox_IC.Controls.Add(Label16)
        GroupBox_IC.Controls.Add(TextBox_maxic)
        GroupBox_IC.Controls.Add(Label17)
        GroupBox_IC.Location = New System.Drawing.Point(290, 8)
        GroupBox_IC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_IC.Name = "GroupBox_IC"
        GroupBox_IC.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_IC.Size = New System.Drawing.Size(136, 136)
        GroupBox_IC.TabIndex = 15
        GroupBox_IC.TabStop = False
        GroupBox_IC.Text = "C相电流:"
        GroupBox_IC.Visible = False
        '
        'TextBox_avgic
        '
        TextBox_avgic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_avgic.Location = New System.Drawing.Point(60, 102)
        TextBox_avgic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_avgic.Name = "TextBox_avgic"
        TextBox_avgic.Size = New System.Drawing.Size(70, 23)
        TextBox_avgic.TabIndex = 13
        TextBox_avgic.Text = "0"
        TextBox_avgic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.MediumTurquoise
        Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Label15.Location = New System.Drawing.Point(6, 106)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(63, 14)
        Label15.TabIndex = 12
        Label15.Text = "平均值："
        '
        'TextBox_minic
        '
        TextBox_minic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_minic.Location = New System.Drawing.Point(60, 64)
        TextBox_minic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_minic.Name = "TextBox_minic"
        TextBox_minic.Size = New System.Drawing.Size(70, 23)
        TextBox_minic.TabIndex = 11
        TextBox_minic.Text = "0"
        TextBox_minic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.MediumTurquoise
        Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Label16.Location = New System.Drawing.Point(6, 66)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(63, 14)
        Label16.TabIndex = 10
        Label16.Text = "最小值："
        '
        'TextBox_maxic
        '
        TextBox_maxic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_maxic.Location = New System.Drawing.Point(60, 28)
        TextBox_maxic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_maxic.Name = "TextBox_maxic"
        TextBox_maxic.Size = New System.Drawing.Size(70, 23)
        TextBox_maxic.TabIndex = 9
        TextBox_maxic.Text = "0"
        TextBox_maxic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.MediumTurquoise
        Label17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Label17.Location = New System.Drawing.Point(6, 30)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(63, 14)
        Label17.TabIndex = 8
        Label17.Text = "最大值："
        '
        'Button_clr_zero
        '
        Button_clr_zero.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Button_clr_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button_clr_zero.Location = New System.Drawing.Point(722, 394)
        Button_clr_zero.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button_clr_zero.Name = "Button_clr_zero"
        Button_clr_zero.Size = New System.Drawing.Size(139, 22)
        Button_clr_zero.TabIndex = 16
        Button_clr_zero.Text = "清零所有数据"
        Button_clr_zero.UseVisualStyleBackColor = False
        '
        'GroupBox_IB
        '
        GroupBox_IB.Controls.Add(GroupBox5)
        GroupBox_IB.Controls.Add(TextBox_avgib)
        GroupBox_IB.Controls.Add(Label9)
        GroupBox_IB.Controls.Add(TextBox_minib)
        GroupBox_IB.Controls.Add(Label10)
        GroupBox_IB.Controls.Add(TextBox_maxib)
        GroupBox_IB.Controls.Add(Label11)
        GroupBox_IB.Location = New System.Drawing.Point(142, 8)
        GroupBox_IB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_IB.Name = "GroupBox_IB"
        GroupBox_IB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_IB.Size = New System.Drawing.Size(137, 136)
        GroupBox_IB.TabIndex = 14
        GroupBox_IB.TabStop = False
        GroupBox_IB.Text = "B相电流:"
        GroupBox_IB.Visible = False
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(TextBox7)
        GroupBox5.Controls.Add(Label12)
        GroupBox5.Controls.Add(TextBox8)
        GroupBox5.Controls.Add(Label13)
        GroupBox5.Controls.Add(TextBox9)
        GroupBox5.Controls.Add(Label14)
        GroupBox5.Location = New System.Drawing.Point(173, 0)
        GroupBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox5.Size = New System.Drawing.Size(166, 148)
        GroupBox5.TabIndex = 14
        GroupBox5.TabStop = False
        GroupBox5.Text = "A相电流"
        '
        'TextBox7
        '
        TextBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox7.Location = New System.Drawing.Point(72, 104)
        TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox7.Name = "TextBox7"
        TextBox7.Size = New System.Drawing.Size(70, 23)
        TextBox7.TabIndex = 13
        TextBox7.Text = "0"
        TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.MediumTurquoise
        Label12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label12.Location = New System.Drawing.Point(6, 106)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(72, 16)
        Label12.TabIndex = 12
        Label12.Text = "平均值："
        '
        'TextBox8
        '
        TextBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox8.Location = New System.Drawing.Point(72, 66)
        TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox8.Name = "TextBox8"
        TextBox8.Size = New System.Drawing.Size(70, 23)
        TextBox8.TabIndex = 11
        TextBox8.Text = "0"
        TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.MediumTurquoise
        Label13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label13.Location = New System.Drawing.Point(6, 66)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(72, 16)
        Label13.TabIndex = 10
        Label13.Text = "最小值："
        '
        'TextBox9
        '
        TextBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox9.Location = New System.Drawing.Point(72, 30)
        TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New System.Drawing.Size(70, 23)
        TextBox9.TabIndex = 9
        TextBox9.Text = "0"
        TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.MediumTurquoise
        Label14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label14.Location = New System.Drawing.Point(6, 30)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(72, 16)
        Label14.TabIndex = 8
        Label14.Text = "最大值："
        '
        'TextBox_avgib
        '
        TextBox_avgib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_avgib.Location = New System.Drawing.Point(62, 102)
        TextBox_avgib.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_avgib.Name = "TextBox_avgib"
        TextBox_avgib.Size = New System.Drawing.Size(70, 23)
        TextBox_avgib.TabIndex = 13
        TextBox_avgib.Text = "0"
        TextBox_avgib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.MediumTurquoise
        Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Label9.Location = New System.Drawing.Point(6, 106)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(63, 14)
        Label9.TabIndex = 12
        Label9.Text = "平均值："
        '
        'TextBox_minib
        '
        TextBox_minib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_minib.Location = New System.Drawing.Point(62, 64)
        TextBox_minib.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_minib.Name = "TextBox_minib"
        TextBox_minib.Size = New System.Drawing.Size(70, 23)
        TextBox_minib.TabIndex = 11
        TextBox_minib.Text = "0"
        TextBox_minib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.MediumTurquoise
        Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Label10.Location = New System.Drawing.Point(6, 66)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(63, 14)
        Label10.TabIndex = 10
        Label10.Text = "最小值："
        '
        'TextBox_maxib
        '
        TextBox_maxib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_maxib.Location = New System.Drawing.Point(62, 28)
        TextBox_maxib.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_maxib.Name = "TextBox_maxib"
        TextBox_maxib.Size = New System.Drawing.Size(70, 23)
        TextBox_maxib.TabIndex = 9
        TextBox_maxib.Text = "0"
        TextBox_maxib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.MediumTurquoise
        Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Label11.Location = New System.Drawing.Point(6, 30)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(63, 14)
        Label11.TabIndex = 8
        Label11.Text = "最大值："
        '
        'GroupBox_IA
        '
        GroupBox_IA.Controls.Add(TextBox_avgia)
        GroupBox_IA.Controls.Add(Label8)
        GroupBox_IA.Controls.Add(TextBox_minia)
        GroupBox_IA.Controls.Add(Label7)
        GroupBox_IA.Controls.Add(TextBox_maxia)
        GroupBox_IA.Controls.Add(Label6)
        GroupBox_IA.Location = New System.Drawing.Point(3, 8)
        GroupBox_IA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_IA.Name = "GroupBox_IA"
        GroupBox_IA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox_IA.Size = New System.Drawing.Size(132, 136)
        GroupBox_IA.TabIndex = 0
        GroupBox_IA.TabStop = False
        GroupBox_IA.Text = "A相电流:"
        GroupBox_IA.Visible = False
        '
        'TextBox_avgia
        '
        TextBox_avgia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_avgia.Location = New System.Drawing.Point(60, 102)
        TextBox_avgia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_avgia.Name = "TextBox_avgia"
        TextBox_avgia.Size = New System.Drawing.Size(70, 23)
        TextBox_avgia.TabIndex = 13
        TextBox_avgia.Text = "0"
        TextBox_avgia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.MediumTurquoise
        Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Label8.Location = New System.Drawing.Point(6, 106)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(63, 14)
        Label8.TabIndex = 12
        Label8.Text = "平均值："
        '
        'TextBox_minia
        '
        TextBox_minia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_minia.Location = New System.Drawing.Point(60, 64)
        TextBox_minia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_minia.Name = "TextBox_minia"
        TextBox_minia.Size = New System.Drawing.Size(70, 23)
        TextBox_minia.TabIndex = 11
        TextBox_minia.Text = "0"
        TextBox_minia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.MediumTurquoise
        Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.Location = New System.Drawing.Point(6, 66)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(63, 14)
        Label7.TabIndex = 10
        Label7.Text = "最小值："
        '
        'TextBox_maxia
        '
        TextBox_maxia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_maxia.Location = New System.Drawing.Point(60, 28)
        TextBox_maxia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_maxia.Name = "TextBox_maxia"
        TextBox_maxia.Size = New System.Drawing.Size(70, 23)
        TextBox_maxia.TabIndex = 9
        TextBox_maxia.Text = "0"
        TextBox_maxia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.MediumTurquoise
        Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.Location = New System.Drawing.Point(6, 30)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(63, 14)
        Label6.TabIndex = 8
        Label6.Text = "最大值："
        '
        'TabPage3
        '
        TabPage3.BackColor = System.Drawing.Color.Honeydew
        TabPage3.Controls.Add(Button_display_receive)
        TabPage3.Controls.Add(Button_save_receive)
        TabPage3.Controls.Add(Button_receive_box)
        TabPage3.Controls.Add(Button_clr_count)
        TabPage3.Controls.Add(TextBox_error_count)
        TabPage3.Controls.Add(Label18)
        TabPage3.Controls.Add(TextBox_receive_count)
        TabPage3.Controls.Add(Label19)
        TabPage3.Controls.Add(TextBox_send_count)
        TabPage3.Controls.Add(Label20)
        TabPage3.Controls.Add(RichTextBox_receive)
        TabPage3.Location = New System.Drawing.Point(4, 26)
        TabPage3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(918, 440)
        TabPage3.TabIndex = 2
        TabPage3.Text = "通讯检验"
        '
        'Button_display_receive
        '
        Button_display_receive.Location = New System.Drawing.Point(283, 38)
        Button_display_receive.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button_display_receive.Name = "Button_display_receive"
        Button_display_receive.Size = New System.Drawing.Size(112, 22)
        Button_display_receive.TabIndex = 34
        Button_display_receive.Text = "显示接收区"
        Button_display_receive.UseVisualStyleBackColor = True
        Button_display_receive.Visible = False
        '
        'Button_save_receive
        '
        Button_save_receive.Location = New System.Drawing.Point(406, 38)
        Button_save_receive.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button_save_receive.Name = "Button_save_receive"
        Button_save_receive.Size = New System.Drawing.Size(112, 22)
        Button_save_receive.TabIndex = 33
        Button_save_receive.Text = "数据保存"
        Button_save_receive.UseVisualStyleBackColor = True
        Button_save_receive.Visible = False
        '
        'Button_receive_box
        '
        Button_receive_box.Location = New System.Drawing.Point(15, 38)
        Button_receive_box.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button_receive_box.Name = "Button_receive_box"
        Button_receive_box.Size = New System.Drawing.Size(112, 22)
        Button_receive_box.TabIndex = 32
        Button_receive_box.Text = "清空接收区"
        Button_receive_box.UseVisualStyleBackColor = True
        Button_receive_box.Visible = False
        '
        'Button_clr_count
        '
        Button_clr_count.Location = New System.Drawing.Point(149, 38)
        Button_clr_count.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button_clr_count.Name = "Button_clr_count"
        Button_clr_count.Size = New System.Drawing.Size(112, 22)
        Button_clr_count.TabIndex = 31
        Button_clr_count.Text = "清空计数"
        Button_clr_count.UseVisualStyleBackColor = True
        '
        'TextBox_error_count
        '
        TextBox_error_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_error_count.Location = New System.Drawing.Point(453, 10)
        TextBox_error_count.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_error_count.Name = "TextBox_error_count"
        TextBox_error_count.Size = New System.Drawing.Size(70, 23)
        TextBox_error_count.TabIndex = 30
        TextBox_error_count.Text = "0"
        TextBox_error_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Honeydew
        Label18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label18.ForeColor = System.Drawing.Color.Black
        Label18.Location = New System.Drawing.Point(362, 14)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(88, 16)
        Label18.TabIndex = 29
        Label18.Text = "错误次数："
        '
        'TextBox_receive_count
        '
        TextBox_receive_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_receive_count.Location = New System.Drawing.Point(281, 10)
        TextBox_receive_count.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_receive_count.Name = "TextBox_receive_count"
        TextBox_receive_count.Size = New System.Drawing.Size(70, 23)
        TextBox_receive_count.TabIndex = 28
        TextBox_receive_count.Text = "0"
        TextBox_receive_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox_receive_count.Visible = False
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Honeydew
        Label19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label19.ForeColor = System.Drawing.Color.Black
        Label19.Location = New System.Drawing.Point(188, 14)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(88, 16)
        Label19.TabIndex = 27
        Label19.Text = "接收次数："
        '
        'TextBox_send_count
        '
        TextBox_send_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_send_count.Location = New System.Drawing.Point(96, 10)
        TextBox_send_count.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox_send_count.Name = "TextBox_send_count"
        TextBox_send_count.Size = New System.Drawing.Size(70, 23)
        TextBox_send_count.TabIndex = 26
        TextBox_send_count.Text = "0"
        TextBox_send_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Honeydew
        Label20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label20.ForeColor = System.Drawing.Color.Black
        Label20.Location = New System.Drawing.Point(10, 14)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(88, 16)
        Label20.TabIndex = 25
        Label20.Text = "发送次数："
        '
        'RichTextBox_receive
        '
        RichTextBox_receive.Location = New System.Drawing.Point(3, 94)
        RichTextBox_receive.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        RichTextBox_receive.Name = "RichTextBox_receive"
        RichTextBox_receive.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        RichTextBox_receive.Size = New System.Drawing.Size(523, 170)
        RichTextBox_receive.TabIndex = 0
        RichTextBox_receive.Text = ""
        RichTextBox_receive.Visible = False
        '
        'AP32
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(926, 476)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "AP32"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AP32三路功率变送器"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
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
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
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
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
