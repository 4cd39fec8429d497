Partial Class AP32
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(6, 106)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(72, 16)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "平均值："
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(72, 66)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(70, 23)
        Me.TextBox44.TabIndex = 11
        Me.TextBox44.Text = "0"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label95.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label95.Location = New System.Drawing.Point(6, 66)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(72, 16)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "最小值："
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(72, 30)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(70, 23)
        Me.TextBox45.TabIndex = 9
        Me.TextBox45.Text = "0"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label96.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label96.Location = New System.Drawing.Point(6, 30)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(72, 16)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "最大值："
        '
        'TextBox_avgpb
        '
        Me.TextBox_avgpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgpb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgpb.Name = "TextBox_avgpb"
        Me.TextBox_avgpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpb.TabIndex = 13
        Me.TextBox_avgpb.Text = "0"
        Me.TextBox_avgpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label97.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(6, 106)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 14)
        Me.Label97.TabIndex = 12
        Me.Label97.Text = "平均值："
        '
        'TextBox_minpb
        '
        Me.TextBox_minpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minpb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minpb.Name = "TextBox_minpb"
        Me.TextBox_minpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpb.TabIndex = 11
        Me.TextBox_minpb.Text = "0"
        Me.TextBox_minpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label98.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(6, 66)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(63, 14)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "最小值："
        '
        'TextBox_maxpb
        '
        Me.TextBox_maxpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxpb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxpb.Name = "TextBox_maxpb"
        Me.TextBox_maxpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpb.TabIndex = 9
        Me.TextBox_maxpb.Text = "0"
        Me.TextBox_maxpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label99.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(6, 30)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(63, 14)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "最大值："
        '
        'GroupBox_PA
        '
        Me.GroupBox_PA.Controls.Add(Me.TextBox_avgpa)
        Me.GroupBox_PA.Controls.Add(Me.Label100)
        Me.GroupBox_PA.Controls.Add(Me.TextBox_minpa)
        Me.GroupBox_PA.Controls.Add(Me.Label101)
        Me.GroupBox_PA.Controls.Add(Me.TextBox_maxpa)
        Me.GroupBox_PA.Controls.Add(Me.Label102)
        Me.GroupBox_PA.Location = New System.Drawing.Point(4, 150)
        Me.GroupBox_PA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PA.Name = "GroupBox_PA"
        Me.GroupBox_PA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PA.Size = New System.Drawing.Size(132, 138)
        Me.GroupBox_PA.TabIndex = 24
        Me.GroupBox_PA.TabStop = False
        Me.GroupBox_PA.Text = "A相有功功率:"
        Me.GroupBox_PA.Visible = False
        '
        'TextBox_avgpa
        '
        Me.TextBox_avgpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpa.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgpa.Name = "TextBox_avgpa"
        Me.TextBox_avgpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpa.TabIndex = 13
        Me.TextBox_avgpa.Text = "0"
        Me.TextBox_avgpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label100.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(6, 106)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(63, 14)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "平均值："
        '
        'TextBox_minpa
        '
        Me.TextBox_minpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpa.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minpa.Name = "TextBox_minpa"
        Me.TextBox_minpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpa.TabIndex = 11
        Me.TextBox_minpa.Text = "0"
        Me.TextBox_minpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label101.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(6, 66)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(63, 14)
        Me.Label101.TabIndex = 10
        Me.Label101.Text = "最小值："
        '
        'TextBox_maxpa
        '
        Me.TextBox_maxpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpa.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxpa.Name = "TextBox_maxpa"
        Me.TextBox_maxpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpa.TabIndex = 9
        Me.TextBox_maxpa.Text = "0"
        Me.TextBox_maxpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label102.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(6, 30)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(63, 14)
        Me.Label102.TabIndex = 8
        Me.Label102.Text = "最大值："
        '
        'GroupBox_VC
        '
        Me.GroupBox_VC.Controls.Add(Me.TextBox_avgvc)
        Me.GroupBox_VC.Controls.Add(Me.Label33)
        Me.GroupBox_VC.Controls.Add(Me.TextBox_minvc)
        Me.GroupBox_VC.Controls.Add(Me.Label34)
        Me.GroupBox_VC.Controls.Add(Me.TextBox_maxvc)
        Me.GroupBox_VC.Controls.Add(Me.Label35)
        Me.GroupBox_VC.Location = New System.Drawing.Point(730, 6)
        Me.GroupBox_VC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_VC.Name = "GroupBox_VC"
        Me.GroupBox_VC.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_VC.Size = New System.Drawing.Size(136, 138)
        Me.GroupBox_VC.TabIndex = 18
        Me.GroupBox_VC.TabStop = False
        Me.GroupBox_VC.Text = "C相电压:"
        Me.GroupBox_VC.Visible = False
        '
        'TextBox_avgvc
        '
        Me.TextBox_avgvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgvc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgvc.Name = "TextBox_avgvc"
        Me.TextBox_avgvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvc.TabIndex = 13
        Me.TextBox_avgvc.Text = "0"
        Me.TextBox_avgvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 106)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "平均值："
        '
        'TextBox_minvc
        '
        Me.TextBox_minvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minvc.Name = "TextBox_minvc"
        Me.TextBox_minvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvc.TabIndex = 11
        Me.TextBox_minvc.Text = "0"
        Me.TextBox_minvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 66)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 14)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "最小值："
        '
        'TextBox_maxvc
        '
        Me.TextBox_maxvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxvc.Name = "TextBox_maxvc"
        Me.TextBox_maxvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvc.TabIndex = 9
        Me.TextBox_maxvc.Text = "0"
        Me.TextBox_maxvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 14)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "最大值："
        '
        'GroupBox_F
        '
        Me.GroupBox_F.Controls.Add(Me.GroupBox6)
        Me.GroupBox_F.Controls.Add(Me.TextBox_avgf)
        Me.GroupBox_F.Controls.Add(Me.Label64)
        Me.GroupBox_F.Controls.Add(Me.TextBox_minf)
        Me.GroupBox_F.Controls.Add(Me.Label65)
        Me.GroupBox_F.Controls.Add(Me.TextBox_maxf)
        Me.GroupBox_F.Controls.Add(Me.Label66)
        Me.GroupBox_F.Location = New System.Drawing.Point(568, 294)
        Me.GroupBox_F.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_F.Name = "GroupBox_F"
        Me.GroupBox_F.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_F.Size = New System.Drawing.Size(137, 142)
        Me.GroupBox_F.TabIndex = 23
        Me.GroupBox_F.TabStop = False
        Me.GroupBox_F.Text = "频率:"
        Me.GroupBox_F.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox10)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(166, 148)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "A相电流"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(72, 104)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Text = "0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label61.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label61.Location = New System.Drawing.Point(6, 106)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 16)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "平均值："
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(72, 66)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(70, 23)
        Me.TextBox11.TabIndex = 11
        Me.TextBox11.Text = "0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label62.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label62.Location = New System.Drawing.Point(6, 66)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "最小值："
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(72, 30)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(70, 23)
        Me.TextBox12.TabIndex = 9
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label63.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label63.Location = New System.Drawing.Point(6, 30)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 16)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "最大值："
        '
        'TextBox_avgf
        '
        Me.TextBox_avgf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgf.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgf.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgf.Name = "TextBox_avgf"
        Me.TextBox_avgf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgf.TabIndex = 13
        Me.TextBox_avgf.Text = "0"
        Me.TextBox_avgf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(6, 106)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 14)
        Me.Label64.TabIndex = 12
        Me.Label64.Text = "平均值："
        '
        'TextBox_minf
        '
        Me.TextBox_minf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minf.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minf.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minf.Name = "TextBox_minf"
        Me.TextBox_minf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minf.TabIndex = 11
        Me.TextBox_minf.Text = "0"
        Me.TextBox_minf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(6, 66)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "最小值："
        '
        'TextBox_maxf
        '
        Me.TextBox_maxf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxf.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxf.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxf.Name = "TextBox_maxf"
        Me.TextBox_maxf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxf.TabIndex = 9
        Me.TextBox_maxf.Text = "0"
        Me.TextBox_maxf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 30)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 14)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "最大值："
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_en_calt_count)
        Me.GroupBox7.Controls.Add(Me.TextBox_calt_count)
        Me.GroupBox7.Location = New System.Drawing.Point(711, 318)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(146, 54)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采集次数"
        Me.GroupBox7.Visible = False
        '
        'CheckBox_en_calt_count
        '
        Me.CheckBox_en_calt_count.AutoSize = True
        Me.CheckBox_en_calt_count.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox_en_calt_count.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox_en_calt_count.Name = "CheckBox_en_calt_count"
        Me.CheckBox_en_calt_count.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox_en_calt_count.TabIndex = 17
        Me.CheckBox_en_calt_count.Text = "使能"
        Me.CheckBox_en_calt_count.UseVisualStyleBackColor = True
        '
        'TextBox_calt_count
        '
        Me.TextBox_calt_count.Location = New System.Drawing.Point(70, 16)
        Me.TextBox_calt_count.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_calt_count.Name = "TextBox_calt_count"
        Me.TextBox_calt_count.Size = New System.Drawing.Size(76, 26)
        Me.TextBox_calt_count.TabIndex = 0
        Me.TextBox_calt_count.Text = "100"
        Me.TextBox_calt_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_PF
        '
        Me.GroupBox_PF.Controls.Add(Me.TextBox_avgpf)
        Me.GroupBox_PF.Controls.Add(Me.Label67)
        Me.GroupBox_PF.Controls.Add(Me.TextBox_minpf)
        Me.GroupBox_PF.Controls.Add(Me.Label68)
        Me.GroupBox_PF.Controls.Add(Me.TextBox_maxpf)
        Me.GroupBox_PF.Controls.Add(Me.Label69)
        Me.GroupBox_PF.Location = New System.Drawing.Point(428, 294)
        Me.GroupBox_PF.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PF.Name = "GroupBox_PF"
        Me.GroupBox_PF.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PF.Size = New System.Drawing.Size(132, 142)
        Me.GroupBox_PF.TabIndex = 22
        Me.GroupBox_PF.TabStop = False
        Me.GroupBox_PF.Text = "功率因数:"
        Me.GroupBox_PF.Visible = False
        '
        'TextBox_avgpf
        '
        Me.TextBox_avgpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpf.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpf.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgpf.Name = "TextBox_avgpf"
        Me.TextBox_avgpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpf.TabIndex = 13
        Me.TextBox_avgpf.Text = "0"
        Me.TextBox_avgpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 106)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(63, 14)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "平均值："
        '
        'TextBox_minpf
        '
        Me.TextBox_minpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpf.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpf.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minpf.Name = "TextBox_minpf"
        Me.TextBox_minpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpf.TabIndex = 11
        Me.TextBox_minpf.Text = "0"
        Me.TextBox_minpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(6, 66)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 14)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "最小值："
        '
        'TextBox_maxpf
        '
        Me.TextBox_maxpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpf.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpf.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxpf.Name = "TextBox_maxpf"
        Me.TextBox_maxpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpf.TabIndex = 9
        Me.TextBox_maxpf.Text = "0"
        Me.TextBox_maxpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(6, 30)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(63, 14)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "最大值："
        '
        'GroupBox_S
        '
        Me.GroupBox_S.Controls.Add(Me.TextBox_avgs)
        Me.GroupBox_S.Controls.Add(Me.Label70)
        Me.GroupBox_S.Controls.Add(Me.TextBox_mins)
        Me.GroupBox_S.Controls.Add(Me.Label71)
        Me.GroupBox_S.Controls.Add(Me.TextBox_maxs)
        Me.GroupBox_S.Controls.Add(Me.Label72)
        Me.GroupBox_S.Location = New System.Drawing.Point(284, 294)
        Me.GroupBox_S.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_S.Name = "GroupBox_S"
        Me.GroupBox_S.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_S.Size = New System.Drawing.Size(136, 142)
        Me.GroupBox_S.TabIndex = 21
        Me.GroupBox_S.TabStop = False
        Me.GroupBox_S.Text = "视在功率:"
        Me.GroupBox_S.Visible = False
        '
        'TextBox_avgs
        '
        Me.TextBox_avgs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgs.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgs.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgs.Name = "TextBox_avgs"
        Me.TextBox_avgs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgs.TabIndex = 13
        Me.TextBox_avgs.Text = "0"
        Me.TextBox_avgs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(6, 106)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 14)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "平均值："
        '
        'TextBox_mins
        '
        Me.TextBox_mins.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_mins.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_mins.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_mins.Name = "TextBox_mins"
        Me.TextBox_mins.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_mins.TabIndex = 11
        Me.TextBox_mins.Text = "0"
        Me.TextBox_mins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(6, 66)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 14)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "最小值："
        '
        'TextBox_maxs
        '
        Me.TextBox_maxs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxs.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxs.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxs.Name = "TextBox_maxs"
        Me.TextBox_maxs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxs.TabIndex = 9
        Me.TextBox_maxs.Text = "0"
        Me.TextBox_maxs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 30)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 14)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "最大值："
        '
        'GroupBox_VB
        '
        Me.GroupBox_VB.Controls.Add(Me.GroupBox14)
        Me.GroupBox_VB.Controls.Add(Me.TextBox_avgvb)
        Me.GroupBox_VB.Controls.Add(Me.Label39)
        Me.GroupBox_VB.Controls.Add(Me.TextBox_minvb)
        Me.GroupBox_VB.Controls.Add(Me.Label40)
        Me.GroupBox_VB.Controls.Add(Me.TextBox_maxvb)
        Me.GroupBox_VB.Controls.Add(Me.Label41)
        Me.GroupBox_VB.Location = New System.Drawing.Point(583, 8)
        Me.GroupBox_VB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_VB.Name = "GroupBox_VB"
        Me.GroupBox_VB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_VB.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_VB.TabIndex = 17
        Me.GroupBox_VB.TabStop = False
        Me.GroupBox_VB.Text = "B相电压:"
        Me.GroupBox_VB.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox4)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.TextBox5)
        Me.GroupBox14.Controls.Add(Me.Label37)
        Me.GroupBox14.Controls.Add(Me.TextBox6)
        Me.GroupBox14.Controls.Add(Me.Label38)
        Me.GroupBox14.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Size = New System.Drawing.Size(166, 148)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "A相电流"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(72, 104)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(70, 23)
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
        Me.Label36.Location = New System.Drawing.Point(6, 106)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 16)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "平均值："
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(72, 66)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(70, 23)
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
        Me.Label37.Location = New System.Drawing.Point(6, 66)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "最小值："
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(72, 30)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.Label38.Location = New System.Drawing.Point(6, 30)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "最大值："
        '
        'TextBox_avgvb
        '
        Me.TextBox_avgvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgvb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgvb.Name = "TextBox_avgvb"
        Me.TextBox_avgvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvb.TabIndex = 13
        Me.TextBox_avgvb.Text = "0"
        Me.TextBox_avgvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 106)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 14)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "平均值："
        '
        'TextBox_minvb
        '
        Me.TextBox_minvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minvb.Name = "TextBox_minvb"
        Me.TextBox_minvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvb.TabIndex = 11
        Me.TextBox_minvb.Text = "0"
        Me.TextBox_minvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 14)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "最小值："
        '
        'TextBox_maxvb
        '
        Me.TextBox_maxvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxvb.Name = "TextBox_maxvb"
        Me.TextBox_maxvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvb.TabIndex = 9
        Me.TextBox_maxvb.Text = "0"
        Me.TextBox_maxvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 30)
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
        Me.GroupBox_Q.Location = New System.Drawing.Point(140, 294)
        Me.GroupBox_Q.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_Q.Name = "GroupBox_Q"
        Me.GroupBox_Q.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_Q.Size = New System.Drawing.Size(137, 142)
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
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Size = New System.Drawing.Size(166, 148)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "A相电流"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(72, 104)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.Label73.Location = New System.Drawing.Point(6, 106)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(72, 16)
        Me.Label73.TabIndex = 12
        Me.Label73.Text = "平均值："
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(72, 66)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.Label74.Location = New System.Drawing.Point(6, 66)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(72, 16)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "最小值："
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(72, 30)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.Label75.Location = New System.Drawing.Point(6, 30)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 16)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "最大值："
        '
        'TextBox_avgq
        '
        Me.TextBox_avgq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgq.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgq.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgq.Name = "TextBox_avgq"
        Me.TextBox_avgq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgq.TabIndex = 13
        Me.TextBox_avgq.Text = "0"
        Me.TextBox_avgq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(6, 106)
        Me.Label76.Name = "Label76"
    End Sub
End Class
