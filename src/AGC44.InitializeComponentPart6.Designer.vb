Partial Class AGC44
    Inherits System.Windows.Forms.Form

    '此过程由Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AGC44))
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(72, 30)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(70, 23)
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
        Me.Label38.Location = New System.Drawing.Point(6, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "最大值："
        '
        'TextBox_avgvb
        '
        Me.TextBox_avgvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgvb.Name = "TextBox_avgvb"
        Me.TextBox_avgvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvb.TabIndex = 13
        Me.TextBox_avgvb.Text = "0"
        Me.TextBox_avgvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Honeydew
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 105)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 14)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "平均值："
        '
        'TextBox_minvb
        '
        Me.TextBox_minvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvb.Name = "TextBox_minvb"
        Me.TextBox_minvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvb.TabIndex = 11
        Me.TextBox_minvb.Text = "0"
        Me.TextBox_minvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Honeydew
        Me.Label40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 67)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 14)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "最小值："
        '
        'TextBox_maxvb
        '
        Me.TextBox_maxvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvb.Name = "TextBox_maxvb"
        Me.TextBox_maxvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvb.TabIndex = 9
        Me.TextBox_maxvb.Text = "0"
        Me.TextBox_maxvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Honeydew
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 31)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 14)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "最大值："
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
        Me.Label76.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label77.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label78.BackColor = System.Drawing.Color.Honeydew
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
        Me.GroupBox_VA.Text = "1路电压:"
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
        Me.Label42.BackColor = System.Drawing.Color.Honeydew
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
        Me.GroupBox_IC.Text = "3路电流:"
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
        Me.GroupBox_IB.Text = "2路电流:"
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
        Me.GroupBox_IA.Text = "1路电流:"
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
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage3.Controls.Add(Me.Button_display_receive)
        Me.TabPage3.Controls.Add(Me.Button_save_receive)
        Me.TabPage3.Controls.Add(Me.Button_receive_box)
        Me.TabPage3.Controls.Add(Me.Button_clr_count)
        Me.TabPage3.Controls.Add(Me.TextBox_error_count)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.TextBox_receive_count)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.TextBox_send_count)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.RichTextBox_receive)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1225, 615)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "通讯检验"
        '
        'Button_display_receive
        '
        Me.Button_display_receive.Location = New System.Drawing.Point(283, 39)
        Me.Button_display_receive.Name = "Button_display_receive"
        Me.Button_display_receive.Size = New System.Drawing.Size(112, 23)
        Me.Button_display_receive.TabIndex = 34
        Me.Button_display_receive.Text = "显示接收区"
        Me.Button_display_receive.UseVisualStyleBackColor = True
        Me.Button_display_receive.Visible = False
        '
        'Button_save_receive
        '
        Me.Button_save_receive.Location = New System.Drawing.Point(407, 39)
        Me.Button_save_receive.Name = "Button_save_receive"
        Me.Button_save_receive.Size = New System.Drawing.Size(112, 23)
        Me.Button_save_receive.TabIndex = 33
        Me.Button_save_receive.Text = "数据保存"
        Me.Button_save_receive.UseVisualStyleBackColor = True
        Me.Button_save_receive.Visible = False
        '
        'Button_receive_box
        '
        Me.Button_receive_box.Location = New System.Drawing.Point(15, 39)
        Me.Button_receive_box.Name = "Button_receive_box"
        Me.Button_receive_box.Size = New System.Drawing.Size(112, 23)
        Me.Button_receive_box.TabIndex = 32
        Me.Button_receive_box.Text = "清空接收区"
        Me.Button_receive_box.UseVisualStyleBackColor = True
        Me.Button_receive_box.Visible = False
        '
        'Button_clr_count
        '
        Me.Button_clr_count.Location = New System.Drawing.Point(149, 39)
        Me.Button_clr_count.Name = "Button_clr_count"
        Me.Button_clr_count.Size = New System.Drawing.Size(112, 23)
        Me.Button_clr_count.TabIndex = 31
        Me.Button_clr_count.Text = "清空计数"
        Me.Button_clr_count.UseVisualStyleBackColor = True
        '
        'TextBox_error_count
        '
        Me.TextBox_error_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_error_count.Location = New System.Drawing.Point(453, 9)
        Me.TextBox_error_count.Name = "TextBox_error_count"
        Me.TextBox_error_count.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_error_count.TabIndex = 30
        Me.TextBox_error_count.Text = "0"
        Me.TextBox_error_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Honeydew
        Me.Label18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(361, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "错误次数："
        '
        'TextBox_receive_count
        '
        Me.TextBox_receive_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_receive_count.Location = New System.Drawing.Point(281, 9)
        Me.TextBox_receive_count.Name = "TextBox_receive_count"
        Me.TextBox_receive_count.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_receive_count.TabIndex = 28
        Me.TextBox_receive_count.Text = "0"
        Me.TextBox_receive_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Honeydew
        Me.Label19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(188, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "接收次数："
        '
        'TextBox_send_count
        '
        Me.TextBox_send_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_send_count.Location = New System.Drawing.Point(96, 9)
        Me.TextBox_send_count.Name = "TextBox_send_count"
        Me.TextBox_send_count.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_send_count.TabIndex = 26
        Me.TextBox_send_count.Text = "0"
        Me.TextBox_send_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Honeydew
        Me.Label20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(10, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "发送次数："
        '
        'RichTextBox_receive
        '
        Me.RichTextBox_receive.Location = New System.Drawing.Point(3, 94)
        Me.RichTextBox_receive.Name = "RichTextBox_receive"
        Me.RichTextBox_receive.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox_receive.Size = New System.Drawing.Size(523, 170)
        Me.RichTextBox_receive.TabIndex = 0
        Me.RichTextBox_receive.Text = ""
        Me.RichTextBox_receive.Visible = False
        '
        'AGC44
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1235, 637)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AGC440"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "三相四线变送器"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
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
