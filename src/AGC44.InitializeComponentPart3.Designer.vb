Partial Class AGC44
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox_PFB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB2.TabIndex = 66
        Me.TextBox_PFB2.Text = "0"
        Me.TextBox_PFB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB2
        '
        Me.TextBox_IB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB2.Location = New System.Drawing.Point(187, 46)
        Me.TextBox_IB2.Name = "TextBox_IB2"
        Me.TextBox_IB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB2.TabIndex = 58
        Me.TextBox_IB2.Text = "0"
        Me.TextBox_IB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Honeydew
        Me.Label128.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label128.Location = New System.Drawing.Point(139, 139)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(40, 16)
        Me.Label128.TabIndex = 63
        Me.Label128.Text = "S5："
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Honeydew
        Me.Label132.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label132.Location = New System.Drawing.Point(139, 50)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 16)
        Me.Label132.TabIndex = 57
        Me.Label132.Text = "I5："
        '
        'TextBox_SB2
        '
        Me.TextBox_SB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB2.Location = New System.Drawing.Point(187, 134)
        Me.TextBox_SB2.Name = "TextBox_SB2"
        Me.TextBox_SB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB2.TabIndex = 64
        Me.TextBox_SB2.Text = "0"
        Me.TextBox_SB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Honeydew
        Me.Label131.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label131.Location = New System.Drawing.Point(139, 22)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(40, 16)
        Me.Label131.TabIndex = 55
        Me.Label131.Text = "V5："
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Honeydew
        Me.Label129.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label129.Location = New System.Drawing.Point(139, 110)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(40, 16)
        Me.Label129.TabIndex = 61
        Me.Label129.Text = "Q5："
        '
        'TextBox_PB2
        '
        Me.TextBox_PB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB2.Location = New System.Drawing.Point(187, 75)
        Me.TextBox_PB2.Name = "TextBox_PB2"
        Me.TextBox_PB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB2.TabIndex = 60
        Me.TextBox_PB2.Text = "0"
        Me.TextBox_PB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_QB2
        '
        Me.TextBox_QB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB2.Location = New System.Drawing.Point(187, 103)
        Me.TextBox_QB2.Name = "TextBox_QB2"
        Me.TextBox_QB2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB2.TabIndex = 62
        Me.TextBox_QB2.Text = "0"
        Me.TextBox_QB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Honeydew
        Me.Label130.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label130.Location = New System.Drawing.Point(139, 79)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 16)
        Me.Label130.TabIndex = 59
        Me.Label130.Text = "P5："
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.Label115)
        Me.GroupBox_A.Controls.Add(Me.TextBox_pfc1)
        Me.GroupBox_A.Controls.Add(Me.Label116)
        Me.GroupBox_A.Controls.Add(Me.TextBox_sc1)
        Me.GroupBox_A.Controls.Add(Me.Label117)
        Me.GroupBox_A.Controls.Add(Me.TextBox_qc1)
        Me.GroupBox_A.Controls.Add(Me.Label118)
        Me.GroupBox_A.Controls.Add(Me.TextBox_pc1)
        Me.GroupBox_A.Controls.Add(Me.Label119)
        Me.GroupBox_A.Controls.Add(Me.TextBox_vc1)
        Me.GroupBox_A.Controls.Add(Me.Label120)
        Me.GroupBox_A.Controls.Add(Me.TextBox_ic1)
        Me.GroupBox_A.Controls.Add(Me.Label109)
        Me.GroupBox_A.Controls.Add(Me.TextBox_pfb1)
        Me.GroupBox_A.Controls.Add(Me.Label110)
        Me.GroupBox_A.Controls.Add(Me.TextBox_sb1)
        Me.GroupBox_A.Controls.Add(Me.Label111)
        Me.GroupBox_A.Controls.Add(Me.TextBox_qb1)
        Me.GroupBox_A.Controls.Add(Me.Label112)
        Me.GroupBox_A.Controls.Add(Me.TextBox_pb1)
        Me.GroupBox_A.Controls.Add(Me.Label113)
        Me.GroupBox_A.Controls.Add(Me.TextBox_vb1)
        Me.GroupBox_A.Controls.Add(Me.Label114)
        Me.GroupBox_A.Controls.Add(Me.TextBox_ib1)
        Me.GroupBox_A.Controls.Add(Me.Label24)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PFA1)
        Me.GroupBox_A.Controls.Add(Me.Label23)
        Me.GroupBox_A.Controls.Add(Me.TextBox_SA1)
        Me.GroupBox_A.Controls.Add(Me.Label22)
        Me.GroupBox_A.Controls.Add(Me.TextBox_QA1)
        Me.GroupBox_A.Controls.Add(Me.Label21)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PA1)
        Me.GroupBox_A.Controls.Add(Me.Label1)
        Me.GroupBox_A.Controls.Add(Me.TextBox_VA1)
        Me.GroupBox_A.Controls.Add(Me.Label2)
        Me.GroupBox_A.Controls.Add(Me.TextBox_IA1)
        Me.GroupBox_A.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_A.Location = New System.Drawing.Point(11, 3)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Size = New System.Drawing.Size(396, 196)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Honeydew
        Me.Label115.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label115.Location = New System.Drawing.Point(266, 165)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 16)
        Me.Label115.TabIndex = 53
        Me.Label115.Text = "PF3："
        '
        'TextBox_pfc1
        '
        Me.TextBox_pfc1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pfc1.Location = New System.Drawing.Point(314, 165)
        Me.TextBox_pfc1.Name = "TextBox_pfc1"
        Me.TextBox_pfc1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_pfc1.TabIndex = 54
        Me.TextBox_pfc1.Text = "0"
        Me.TextBox_pfc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Honeydew
        Me.Label116.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label116.Location = New System.Drawing.Point(266, 139)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(40, 16)
        Me.Label116.TabIndex = 51
        Me.Label116.Text = "S3："
        '
        'TextBox_sc1
        '
        Me.TextBox_sc1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_sc1.Location = New System.Drawing.Point(314, 135)
        Me.TextBox_sc1.Name = "TextBox_sc1"
        Me.TextBox_sc1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_sc1.TabIndex = 52
        Me.TextBox_sc1.Text = "0"
        Me.TextBox_sc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Honeydew
        Me.Label117.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label117.Location = New System.Drawing.Point(266, 110)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(40, 16)
        Me.Label117.TabIndex = 49
        Me.Label117.Text = "Q3："
        '
        'TextBox_qc1
        '
        Me.TextBox_qc1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_qc1.Location = New System.Drawing.Point(314, 103)
        Me.TextBox_qc1.Name = "TextBox_qc1"
        Me.TextBox_qc1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_qc1.TabIndex = 50
        Me.TextBox_qc1.Text = "0"
        Me.TextBox_qc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Honeydew
        Me.Label118.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label118.Location = New System.Drawing.Point(266, 79)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(40, 16)
        Me.Label118.TabIndex = 47
        Me.Label118.Text = "P3："
        '
        'TextBox_pc1
        '
        Me.TextBox_pc1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pc1.Location = New System.Drawing.Point(314, 75)
        Me.TextBox_pc1.Name = "TextBox_pc1"
        Me.TextBox_pc1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_pc1.TabIndex = 48
        Me.TextBox_pc1.Text = "0"
        Me.TextBox_pc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Honeydew
        Me.Label119.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label119.Location = New System.Drawing.Point(266, 22)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(40, 16)
        Me.Label119.TabIndex = 43
        Me.Label119.Text = "V3："
        '
        'TextBox_vc1
        '
        Me.TextBox_vc1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vc1.Location = New System.Drawing.Point(314, 17)
        Me.TextBox_vc1.Name = "TextBox_vc1"
        Me.TextBox_vc1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vc1.TabIndex = 44
        Me.TextBox_vc1.Text = "0"
        Me.TextBox_vc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Honeydew
        Me.Label120.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label120.Location = New System.Drawing.Point(266, 50)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(40, 16)
        Me.Label120.TabIndex = 45
        Me.Label120.Text = "I3："
        '
        'TextBox_ic1
        '
        Me.TextBox_ic1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_ic1.Location = New System.Drawing.Point(314, 46)
        Me.TextBox_ic1.Name = "TextBox_ic1"
        Me.TextBox_ic1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_ic1.TabIndex = 46
        Me.TextBox_ic1.Text = "0"
        Me.TextBox_ic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Honeydew
        Me.Label109.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label109.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label109.Location = New System.Drawing.Point(134, 165)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 16)
        Me.Label109.TabIndex = 41
        Me.Label109.Text = "PF2："
        '
        'TextBox_pfb1
        '
        Me.TextBox_pfb1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pfb1.Location = New System.Drawing.Point(182, 165)
        Me.TextBox_pfb1.Name = "TextBox_pfb1"
        Me.TextBox_pfb1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_pfb1.TabIndex = 42
        Me.TextBox_pfb1.Text = "0"
        Me.TextBox_pfb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Honeydew
        Me.Label110.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label110.Location = New System.Drawing.Point(134, 139)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(40, 16)
        Me.Label110.TabIndex = 39
        Me.Label110.Text = "S2："
        '
        'TextBox_sb1
        '
        Me.TextBox_sb1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_sb1.Location = New System.Drawing.Point(182, 135)
        Me.TextBox_sb1.Name = "TextBox_sb1"
        Me.TextBox_sb1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_sb1.TabIndex = 40
        Me.TextBox_sb1.Text = "0"
        Me.TextBox_sb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Honeydew
        Me.Label111.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label111.Location = New System.Drawing.Point(134, 110)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 16)
        Me.Label111.TabIndex = 37
        Me.Label111.Text = "Q2："
        '
        'TextBox_qb1
        '
        Me.TextBox_qb1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_qb1.Location = New System.Drawing.Point(182, 103)
        Me.TextBox_qb1.Name = "TextBox_qb1"
        Me.TextBox_qb1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_qb1.TabIndex = 38
        Me.TextBox_qb1.Text = "0"
        Me.TextBox_qb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Honeydew
        Me.Label112.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label112.Location = New System.Drawing.Point(134, 79)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(40, 16)
        Me.Label112.TabIndex = 35
        Me.Label112.Text = "P2："
        '
        'TextBox_pb1
        '
        Me.TextBox_pb1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pb1.Location = New System.Drawing.Point(182, 75)
        Me.TextBox_pb1.Name = "TextBox_pb1"
        Me.TextBox_pb1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_pb1.TabIndex = 36
        Me.TextBox_pb1.Text = "0"
        Me.TextBox_pb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Honeydew
        Me.Label113.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label113.Location = New System.Drawing.Point(134, 22)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 16)
        Me.Label113.TabIndex = 31
        Me.Label113.Text = "V2："
        '
        'TextBox_vb1
        '
        Me.TextBox_vb1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vb1.Location = New System.Drawing.Point(182, 17)
        Me.TextBox_vb1.Name = "TextBox_vb1"
        Me.TextBox_vb1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vb1.TabIndex = 32
        Me.TextBox_vb1.Text = "0"
        Me.TextBox_vb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Honeydew
        Me.Label114.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label114.Location = New System.Drawing.Point(134, 50)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 16)
        Me.Label114.TabIndex = 33
        Me.Label114.Text = "I2："
        '
        'TextBox_ib1
        '
        Me.TextBox_ib1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_ib1.Location = New System.Drawing.Point(182, 46)
        Me.TextBox_ib1.Name = "TextBox_ib1"
        Me.TextBox_ib1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_ib1.TabIndex = 34
        Me.TextBox_ib1.Text = "0"
        Me.TextBox_ib1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Honeydew
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.Location = New System.Drawing.Point(6, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "PF1："
        '
        'TextBox_PFA1
        '
        Me.TextBox_PFA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA1.Location = New System.Drawing.Point(54, 165)
        Me.TextBox_PFA1.Name = "TextBox_PFA1"
        Me.TextBox_PFA1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA1.TabIndex = 30
        Me.TextBox_PFA1.Text = "0"
        Me.TextBox_PFA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label23.Location = New System.Drawing.Point(6, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 16)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "S1："
        '
        'TextBox_SA1
        '
        Me.TextBox_SA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA1.Location = New System.Drawing.Point(54, 135)
        Me.TextBox_SA1.Name = "TextBox_SA1"
        Me.TextBox_SA1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA1.TabIndex = 28
        Me.TextBox_SA1.Text = "0"
        Me.TextBox_SA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        Me.Label22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label22.Location = New System.Drawing.Point(6, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 16)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Q1："
        '
        'TextBox_QA1
        '
        Me.TextBox_QA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA1.Location = New System.Drawing.Point(54, 103)
        Me.TextBox_QA1.Name = "TextBox_QA1"
        Me.TextBox_QA1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA1.TabIndex = 26
        Me.TextBox_QA1.Text = "0"
        Me.TextBox_QA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.Location = New System.Drawing.Point(6, 79)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "P1："
        '
        'TextBox_PA1
        '
        Me.TextBox_PA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA1.Location = New System.Drawing.Point(53, 75)
        Me.TextBox_PA1.Name = "TextBox_PA1"
        Me.TextBox_PA1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA1.TabIndex = 24
        Me.TextBox_PA1.Text = "0"
        Me.TextBox_PA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "V1："
        '
        'TextBox_VA1
        '
        Me.TextBox_VA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA1.Location = New System.Drawing.Point(53, 17)
        Me.TextBox_VA1.Name = "TextBox_VA1"
        Me.TextBox_VA1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA1.TabIndex = 8
        Me.TextBox_VA1.Text = "0"
        Me.TextBox_VA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "I1："
        '
        'TextBox_IA1
        '
        Me.TextBox_IA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA1.Location = New System.Drawing.Point(53, 46)
        Me.TextBox_IA1.Name = "TextBox_IA1"
        Me.TextBox_IA1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA1.TabIndex = 22
        Me.TextBox_IA1.Text = "0"
        Me.TextBox_IA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(877, 211)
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(1061, 211)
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
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 26)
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
        Me.Label4.Location = New System.Drawing.Point(440, 231)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage4.Controls.Add(Me.Button_SNKVARH_CLEAR)
        Me.TabPage4.Controls.Add(Me.Button_SNKWH_CLEAR)
        Me.TabPage4.Controls.Add(Me.Button_SFKVARH)
        Me.TabPage4.Controls.Add(Me.Button_SFKWH_CLEAR)
        Me.TabPage4.Controls.Add(Me.Button_energy)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1225, 615)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "单相电能"
        '
        'Button_SNKVARH_CLEAR
        '
        Me.Button_SNKVARH_CLEAR.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SNKVARH_CLEAR.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SNKVARH_CLEAR.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button_SNKVARH_CLEAR.Location = New System.Drawing.Point(912, 330)
        Me.Button_SNKVARH_CLEAR.Name = "Button_SNKVARH_CLEAR"
        Me.Button_SNKVARH_CLEAR.Size = New System.Drawing.Size(188, 32)
        Me.Button_SNKVARH_CLEAR.TabIndex = 49
        Me.Button_SNKVARH_CLEAR.Text = "反向无功电能清零"
        Me.Button_SNKVARH_CLEAR.UseVisualStyleBackColor = False
        '
        'Button_SNKWH_CLEAR
        '
        Me.Button_SNKWH_CLEAR.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SNKWH_CLEAR.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SNKWH_CLEAR.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button_SNKWH_CLEAR.Location = New System.Drawing.Point(912, 243)
        Me.Button_SNKWH_CLEAR.Name = "Button_SNKWH_CLEAR"
        Me.Button_SNKWH_CLEAR.Size = New System.Drawing.Size(188, 32)
        Me.Button_SNKWH_CLEAR.TabIndex = 48
        Me.Button_SNKWH_CLEAR.Text = "反向有功电能清零"
        Me.Button_SNKWH_CLEAR.UseVisualStyleBackColor = False
        '
        'Button_SFKVARH
        '
        Me.Button_SFKVARH.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SFKVARH.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SFKVARH.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button_SFKVARH.Location = New System.Drawing.Point(912, 161)
        Me.Button_SFKVARH.Name = "Button_SFKVARH"
        Me.Button_SFKVARH.Size = New System.Drawing.Size(188, 32)
        Me.Button_SFKVARH.TabIndex = 47
        Me.Button_SFKVARH.Text = "正向无功电能清零"
        Me.Button_SFKVARH.UseVisualStyleBackColor = False
        '
        'Button_SFKWH_CLEAR
        '
        Me.Button_SFKWH_CLEAR.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SFKWH_CLEAR.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SFKWH_CLEAR.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button_SFKWH_CLEAR.Location = New System.Drawing.Point(912, 76)
        Me.Button_SFKWH_CLEAR.Name = "Button_SFKWH_CLEAR"
        Me.Button_SFKWH_CLEAR.Size = New System.Drawing.Size(188, 32)
        Me.Button_SFKWH_CLEAR.TabIndex = 46
        Me.Button_SFKWH_CLEAR.Text = "正向有功电能清零"
        Me.Button_SFKWH_CLEAR.UseVisualStyleBackColor = False
        '
        'Button_energy
        '
        Me.Button_energy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_energy.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_energy.ForeColor = System.Drawing.Color.ForestGreen
        Me.Button_energy.Location = New System.Drawing.Point(912, 403)
        Me.Button_energy.Name = "Button_energy"
        Me.Button_energy.Size = New System.Drawing.Size(152, 32)
        Me.Button_energy.TabIndex = 45
        Me.Button_energy.Text = "单相电能清零"
        Me.Button_energy.UseVisualStyleBackColor = False
        Me.Button_energy.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label193)
        Me.GroupBox10.Controls.Add(Me.TextBox_NVARHC4)
        Me.GroupBox10.Controls.Add(Me.Label194)
        Me.GroupBox10.Controls.Add(Me.TextBox_FVARHC4)
        Me.GroupBox10.Controls.Add(Me.Label195)
        Me.GroupBox10.Controls.Add(Me.TextBox_FKWHC4)
        Me.GroupBox10.Controls.Add(Me.Label196)
        Me.GroupBox10.Controls.Add(Me.TextBox_NKWHC4)
        Me.GroupBox10.Controls.Add(Me.Label197)
        Me.GroupBox10.Controls.Add(Me.TextBox_NVARHB4)
        Me.GroupBox10.Controls.Add(Me.Label198)
        Me.GroupBox10.Controls.Add(Me.TextBox_FVARHB4)
        Me.GroupBox10.Controls.Add(Me.Label199)
        Me.GroupBox10.Controls.Add(Me.TextBox_FKWHB4)
        Me.GroupBox10.Controls.Add(Me.Label200)
        Me.GroupBox10.Controls.Add(Me.TextBox_NKWHB4)
        Me.GroupBox10.Controls.Add(Me.Label201)
        Me.GroupBox10.Controls.Add(Me.TextBox_NVARHA4)
        Me.GroupBox10.Controls.Add(Me.Label202)
        Me.GroupBox10.Controls.Add(Me.TextBox_FVARHA4)
        Me.GroupBox10.Controls.Add(Me.Label203)
        Me.GroupBox10.Controls.Add(Me.TextBox_FKWHA4)
        Me.GroupBox10.Controls.Add(Me.Label204)
        Me.GroupBox10.Controls.Add(Me.TextBox_NKWHA4)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Location = New System.Drawing.Point(10, 451)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(802, 139)
        Me.GroupBox10.TabIndex = 43
        Me.GroupBox10.TabStop = False
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Honeydew
        Me.Label193.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label193.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label193.Location = New System.Drawing.Point(529, 113)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(120, 16)
        Me.Label193.TabIndex = 41
        Me.Label193.Text = "12路反相无功："
        '
        'TextBox_NVARHC4
        '
        Me.TextBox_NVARHC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHC4.Location = New System.Drawing.Point(651, 113)
        Me.TextBox_NVARHC4.Name = "TextBox_NVARHC4"
        Me.TextBox_NVARHC4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHC4.TabIndex = 42
        Me.TextBox_NVARHC4.Text = "0"
        Me.TextBox_NVARHC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Honeydew
        Me.Label194.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label194.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label194.Location = New System.Drawing.Point(529, 82)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(120, 16)
        Me.Label194.TabIndex = 39
        Me.Label194.Text = "12路正向无功："
        '
        'TextBox_FVARHC4
        '
        Me.TextBox_FVARHC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHC4.Location = New System.Drawing.Point(651, 82)
        Me.TextBox_FVARHC4.Name = "TextBox_FVARHC4"
        Me.TextBox_FVARHC4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHC4.TabIndex = 40
        Me.TextBox_FVARHC4.Text = "0"
        Me.TextBox_FVARHC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Honeydew
        Me.Label195.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label195.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label195.Location = New System.Drawing.Point(530, 24)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(120, 16)
        Me.Label195.TabIndex = 35
        Me.Label195.Text = "12路正向有功："
        '
        'TextBox_FKWHC4
        '
        Me.TextBox_FKWHC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHC4.Location = New System.Drawing.Point(651, 23)
        Me.TextBox_FKWHC4.Name = "TextBox_FKWHC4"
        Me.TextBox_FKWHC4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHC4.TabIndex = 36
        Me.TextBox_FKWHC4.Text = "0"
        Me.TextBox_FKWHC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Honeydew
        Me.Label196.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label196.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label196.Location = New System.Drawing.Point(529, 53)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(120, 16)
        Me.Label196.TabIndex = 37
        Me.Label196.Text = "12路反向有功："
        '
        'TextBox_NKWHC4
        '
        Me.TextBox_NKWHC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHC4.Location = New System.Drawing.Point(651, 52)
        Me.TextBox_NKWHC4.Name = "TextBox_NKWHC4"
        Me.TextBox_NKWHC4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHC4.TabIndex = 38
        Me.TextBox_NKWHC4.Text = "0"
        Me.TextBox_NKWHC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.Honeydew
        Me.Label197.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label197.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label197.Location = New System.Drawing.Point(265, 110)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(120, 16)
        Me.Label197.TabIndex = 33
        Me.Label197.Text = "11路反相无功："
        '
        'TextBox_NVARHB4
        '
        Me.TextBox_NVARHB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHB4.Location = New System.Drawing.Point(387, 110)
        Me.TextBox_NVARHB4.Name = "TextBox_NVARHB4"
        Me.TextBox_NVARHB4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHB4.TabIndex = 34
        Me.TextBox_NVARHB4.Text = "0"
        Me.TextBox_NVARHB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Honeydew
        Me.Label198.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label198.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label198.Location = New System.Drawing.Point(265, 79)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(120, 16)
        Me.Label198.TabIndex = 31
        Me.Label198.Text = "11路正向无功："
        '
        'TextBox_FVARHB4
        '
        Me.TextBox_FVARHB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHB4.Location = New System.Drawing.Point(387, 79)
        Me.TextBox_FVARHB4.Name = "TextBox_FVARHB4"
        Me.TextBox_FVARHB4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHB4.TabIndex = 32
        Me.TextBox_FVARHB4.Text = "0"
        Me.TextBox_FVARHB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Honeydew
        Me.Label199.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label199.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label199.Location = New System.Drawing.Point(266, 21)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(120, 16)
        Me.Label199.TabIndex = 2
        Me.Label199.Text = "11路正向有功："
        '
        'TextBox_FKWHB4
        '
        Me.TextBox_FKWHB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHB4.Location = New System.Drawing.Point(387, 20)
        Me.TextBox_FKWHB4.Name = "TextBox_FKWHB4"
        Me.TextBox_FKWHB4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHB4.TabIndex = 28
        Me.TextBox_FKWHB4.Text = "0"
        Me.TextBox_FKWHB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Honeydew
        Me.Label200.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label200.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label200.Location = New System.Drawing.Point(265, 50)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(120, 16)
        Me.Label200.TabIndex = 29
        Me.Label200.Text = "11路反向有功："
        '
        'TextBox_NKWHB4
        '
        Me.TextBox_NKWHB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHB4.Location = New System.Drawing.Point(387, 49)
        Me.TextBox_NKWHB4.Name = "TextBox_NKWHB4"
        Me.TextBox_NKWHB4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHB4.TabIndex = 30
        Me.TextBox_NKWHB4.Text = "0"
        Me.TextBox_NKWHB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Honeydew
        Me.Label201.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label201.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label201.Location = New System.Drawing.Point(6, 110)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(120, 16)
        Me.Label201.TabIndex = 25
        Me.Label201.Text = "10路反相无功："
        '
        'TextBox_NVARHA4
        '
        Me.TextBox_NVARHA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHA4.Location = New System.Drawing.Point(128, 110)
        Me.TextBox_NVARHA4.Name = "TextBox_NVARHA4"
        Me.TextBox_NVARHA4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHA4.TabIndex = 26
        Me.TextBox_NVARHA4.Text = "0"
        Me.TextBox_NVARHA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Honeydew
        Me.Label202.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label202.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label202.Location = New System.Drawing.Point(6, 79)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(120, 16)
        Me.Label202.TabIndex = 23
        Me.Label202.Text = "10路正向无功："
        '
        'TextBox_FVARHA4
        '
        Me.TextBox_FVARHA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHA4.Location = New System.Drawing.Point(128, 79)
        Me.TextBox_FVARHA4.Name = "TextBox_FVARHA4"
        Me.TextBox_FVARHA4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHA4.TabIndex = 24
        Me.TextBox_FVARHA4.Text = "0"
        Me.TextBox_FVARHA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Honeydew
        Me.Label203.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label203.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label203.Location = New System.Drawing.Point(7, 21)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(120, 16)
        Me.Label203.TabIndex = 7
        Me.Label203.Text = "10路正向有功："
        '
        'TextBox_FKWHA4
        '
        Me.TextBox_FKWHA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHA4.Location = New System.Drawing.Point(128, 20)
        Me.TextBox_FKWHA4.Name = "TextBox_FKWHA4"
        Me.TextBox_FKWHA4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHA4.TabIndex = 8
        Me.TextBox_FKWHA4.Text = "0"
        Me.TextBox_FKWHA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Honeydew
        Me.Label204.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label204.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label204.Location = New System.Drawing.Point(6, 50)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(120, 16)
        Me.Label204.TabIndex = 21
        Me.Label204.Text = "10路反向有功："
        '
        'TextBox_NKWHA4
        '
        Me.TextBox_NKWHA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHA4.Location = New System.Drawing.Point(128, 49)
        Me.TextBox_NKWHA4.Name = "TextBox_NKWHA4"
        Me.TextBox_NKWHA4.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHA4.TabIndex = 22
        Me.TextBox_NKWHA4.Text = "0"
        Me.TextBox_NKWHA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label181)
        Me.GroupBox9.Controls.Add(Me.TextBox_NVARHC3)
        Me.GroupBox9.Controls.Add(Me.Label182)
        Me.GroupBox9.Controls.Add(Me.TextBox_FVARHC3)
        Me.GroupBox9.Controls.Add(Me.Label183)
        Me.GroupBox9.Controls.Add(Me.TextBox_FKWHC3)
        Me.GroupBox9.Controls.Add(Me.Label184)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWHC3)
        Me.GroupBox9.Controls.Add(Me.Label185)
        Me.GroupBox9.Controls.Add(Me.TextBox_NVARHB3)
        Me.GroupBox9.Controls.Add(Me.Label186)
        Me.GroupBox9.Controls.Add(Me.TextBox_FVARHB3)
        Me.GroupBox9.Controls.Add(Me.Label187)
        Me.GroupBox9.Controls.Add(Me.TextBox_FKWHB3)
        Me.GroupBox9.Controls.Add(Me.Label188)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWHB3)
        Me.GroupBox9.Controls.Add(Me.Label189)
        Me.GroupBox9.Controls.Add(Me.TextBox_NVARHA3)
    End Sub

End Class
