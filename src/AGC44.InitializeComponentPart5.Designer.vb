Partial Class AGC44
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(72, 104)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(70, 23)
        Me.TextBox31.TabIndex = 13
        Me.TextBox31.Text = "0"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label82.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label82.Location = New System.Drawing.Point(6, 105)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(72, 16)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "平均值："
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(72, 66)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(70, 23)
        Me.TextBox32.TabIndex = 11
        Me.TextBox32.Text = "0"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label83.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label83.Location = New System.Drawing.Point(6, 67)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(72, 16)
        Me.Label83.TabIndex = 10
        Me.Label83.Text = "最小值："
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(72, 30)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(70, 23)
        Me.TextBox33.TabIndex = 9
        Me.TextBox33.Text = "0"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label84.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label84.Location = New System.Drawing.Point(6, 31)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 16)
        Me.Label84.TabIndex = 8
        Me.Label84.Text = "最大值："
        '
        'TextBox_avgqb
        '
        Me.TextBox_avgqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgqb.Name = "TextBox_avgqb"
        Me.TextBox_avgqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqb.TabIndex = 13
        Me.TextBox_avgqb.Text = "0"
        Me.TextBox_avgqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Honeydew
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(6, 105)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(63, 14)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "平均值："
        '
        'TextBox_minqb
        '
        Me.TextBox_minqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minqb.Name = "TextBox_minqb"
        Me.TextBox_minqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqb.TabIndex = 11
        Me.TextBox_minqb.Text = "0"
        Me.TextBox_minqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Honeydew
        Me.Label86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(6, 67)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(63, 14)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "最小值："
        '
        'TextBox_maxqb
        '
        Me.TextBox_maxqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxqb.Name = "TextBox_maxqb"
        Me.TextBox_maxqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqb.TabIndex = 9
        Me.TextBox_maxqb.Text = "0"
        Me.TextBox_maxqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Honeydew
        Me.Label87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(6, 31)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(63, 14)
        Me.Label87.TabIndex = 8
        Me.Label87.Text = "最大值："
        '
        'GroupBox_QA
        '
        Me.GroupBox_QA.Controls.Add(Me.TextBox_avgqa)
        Me.GroupBox_QA.Controls.Add(Me.Label88)
        Me.GroupBox_QA.Controls.Add(Me.TextBox_minqa)
        Me.GroupBox_QA.Controls.Add(Me.Label89)
        Me.GroupBox_QA.Controls.Add(Me.TextBox_maxqa)
        Me.GroupBox_QA.Controls.Add(Me.Label90)
        Me.GroupBox_QA.Location = New System.Drawing.Point(438, 150)
        Me.GroupBox_QA.Name = "GroupBox_QA"
        Me.GroupBox_QA.Size = New System.Drawing.Size(132, 139)
        Me.GroupBox_QA.TabIndex = 27
        Me.GroupBox_QA.TabStop = False
        Me.GroupBox_QA.Text = "1路无功功率:"
        Me.GroupBox_QA.Visible = False
        '
        'TextBox_avgqa
        '
        Me.TextBox_avgqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqa.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgqa.Name = "TextBox_avgqa"
        Me.TextBox_avgqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqa.TabIndex = 13
        Me.TextBox_avgqa.Text = "0"
        Me.TextBox_avgqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Honeydew
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(6, 105)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(63, 14)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "平均值："
        '
        'TextBox_minqa
        '
        Me.TextBox_minqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqa.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minqa.Name = "TextBox_minqa"
        Me.TextBox_minqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqa.TabIndex = 11
        Me.TextBox_minqa.Text = "0"
        Me.TextBox_minqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Honeydew
        Me.Label89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(6, 67)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(63, 14)
        Me.Label89.TabIndex = 10
        Me.Label89.Text = "最小值："
        '
        'TextBox_maxqa
        '
        Me.TextBox_maxqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqa.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxqa.Name = "TextBox_maxqa"
        Me.TextBox_maxqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqa.TabIndex = 9
        Me.TextBox_maxqa.Text = "0"
        Me.TextBox_maxqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Honeydew
        Me.Label90.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(6, 31)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(63, 14)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "最大值："
        '
        'GroupBox_PC
        '
        Me.GroupBox_PC.Controls.Add(Me.TextBox_avgpc)
        Me.GroupBox_PC.Controls.Add(Me.Label91)
        Me.GroupBox_PC.Controls.Add(Me.TextBox_minpc)
        Me.GroupBox_PC.Controls.Add(Me.Label92)
        Me.GroupBox_PC.Controls.Add(Me.TextBox_maxpc)
        Me.GroupBox_PC.Controls.Add(Me.Label93)
        Me.GroupBox_PC.Location = New System.Drawing.Point(290, 150)
        Me.GroupBox_PC.Name = "GroupBox_PC"
        Me.GroupBox_PC.Size = New System.Drawing.Size(136, 139)
        Me.GroupBox_PC.TabIndex = 26
        Me.GroupBox_PC.TabStop = False
        Me.GroupBox_PC.Text = "3路功率功率:"
        Me.GroupBox_PC.Visible = False
        '
        'TextBox_avgpc
        '
        Me.TextBox_avgpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpc.Name = "TextBox_avgpc"
        Me.TextBox_avgpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpc.TabIndex = 13
        Me.TextBox_avgpc.Text = "0"
        Me.TextBox_avgpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Honeydew
        Me.Label91.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 105)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(63, 14)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "平均值："
        '
        'TextBox_minpc
        '
        Me.TextBox_minpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpc.Name = "TextBox_minpc"
        Me.TextBox_minpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpc.TabIndex = 11
        Me.TextBox_minpc.Text = "0"
        Me.TextBox_minpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Honeydew
        Me.Label92.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(6, 67)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(63, 14)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "最小值："
        '
        'TextBox_maxpc
        '
        Me.TextBox_maxpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpc.Name = "TextBox_maxpc"
        Me.TextBox_maxpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpc.TabIndex = 9
        Me.TextBox_maxpc.Text = "0"
        Me.TextBox_maxpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Honeydew
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(6, 31)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 14)
        Me.Label93.TabIndex = 8
        Me.Label93.Text = "最大值："
        '
        'GroupBox_PB
        '
        Me.GroupBox_PB.Controls.Add(Me.GroupBox23)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_avgpb)
        Me.GroupBox_PB.Controls.Add(Me.Label97)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_minpb)
        Me.GroupBox_PB.Controls.Add(Me.Label98)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_maxpb)
        Me.GroupBox_PB.Controls.Add(Me.Label99)
        Me.GroupBox_PB.Location = New System.Drawing.Point(144, 150)
        Me.GroupBox_PB.Name = "GroupBox_PB"
        Me.GroupBox_PB.Size = New System.Drawing.Size(137, 139)
        Me.GroupBox_PB.TabIndex = 25
        Me.GroupBox_PB.TabStop = False
        Me.GroupBox_PB.Text = "2路有功功率:"
        Me.GroupBox_PB.Visible = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox43)
        Me.GroupBox23.Controls.Add(Me.Label94)
        Me.GroupBox23.Controls.Add(Me.TextBox44)
        Me.GroupBox23.Controls.Add(Me.Label95)
        Me.GroupBox23.Controls.Add(Me.TextBox45)
        Me.GroupBox23.Controls.Add(Me.Label96)
        Me.GroupBox23.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "A相电流"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(72, 104)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(70, 23)
        Me.TextBox43.TabIndex = 13
        Me.TextBox43.Text = "0"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label94.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label94.Location = New System.Drawing.Point(6, 105)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(72, 16)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "平均值："
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(72, 66)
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
        Me.Label95.Location = New System.Drawing.Point(6, 67)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(72, 16)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "最小值："
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(72, 30)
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
        Me.Label96.Location = New System.Drawing.Point(6, 31)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(72, 16)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "最大值："
        '
        'TextBox_avgpb
        '
        Me.TextBox_avgpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgpb.Name = "TextBox_avgpb"
        Me.TextBox_avgpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpb.TabIndex = 13
        Me.TextBox_avgpb.Text = "0"
        Me.TextBox_avgpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Honeydew
        Me.Label97.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(6, 105)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 14)
        Me.Label97.TabIndex = 12
        Me.Label97.Text = "平均值："
        '
        'TextBox_minpb
        '
        Me.TextBox_minpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minpb.Name = "TextBox_minpb"
        Me.TextBox_minpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpb.TabIndex = 11
        Me.TextBox_minpb.Text = "0"
        Me.TextBox_minpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Honeydew
        Me.Label98.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(6, 67)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(63, 14)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "最小值："
        '
        'TextBox_maxpb
        '
        Me.TextBox_maxpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxpb.Name = "TextBox_maxpb"
        Me.TextBox_maxpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpb.TabIndex = 9
        Me.TextBox_maxpb.Text = "0"
        Me.TextBox_maxpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Honeydew
        Me.Label99.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(6, 31)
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
        Me.GroupBox_PA.Name = "GroupBox_PA"
        Me.GroupBox_PA.Size = New System.Drawing.Size(132, 139)
        Me.GroupBox_PA.TabIndex = 24
        Me.GroupBox_PA.TabStop = False
        Me.GroupBox_PA.Text = "1路有功功率:"
        Me.GroupBox_PA.Visible = False
        '
        'TextBox_avgpa
        '
        Me.TextBox_avgpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpa.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpa.Name = "TextBox_avgpa"
        Me.TextBox_avgpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpa.TabIndex = 13
        Me.TextBox_avgpa.Text = "0"
        Me.TextBox_avgpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Honeydew
        Me.Label100.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(6, 105)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(63, 14)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "平均值："
        '
        'TextBox_minpa
        '
        Me.TextBox_minpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpa.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpa.Name = "TextBox_minpa"
        Me.TextBox_minpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpa.TabIndex = 11
        Me.TextBox_minpa.Text = "0"
        Me.TextBox_minpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Honeydew
        Me.Label101.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(6, 67)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(63, 14)
        Me.Label101.TabIndex = 10
        Me.Label101.Text = "最小值："
        '
        'TextBox_maxpa
        '
        Me.TextBox_maxpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpa.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpa.Name = "TextBox_maxpa"
        Me.TextBox_maxpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpa.TabIndex = 9
        Me.TextBox_maxpa.Text = "0"
        Me.TextBox_maxpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Honeydew
        Me.Label102.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(6, 31)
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
        Me.GroupBox_VC.Location = New System.Drawing.Point(731, 6)
        Me.GroupBox_VC.Name = "GroupBox_VC"
        Me.GroupBox_VC.Size = New System.Drawing.Size(136, 138)
        Me.GroupBox_VC.TabIndex = 18
        Me.GroupBox_VC.TabStop = False
        Me.GroupBox_VC.Text = "3路电压:"
        Me.GroupBox_VC.Visible = False
        '
        'TextBox_avgvc
        '
        Me.TextBox_avgvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgvc.Name = "TextBox_avgvc"
        Me.TextBox_avgvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvc.TabIndex = 13
        Me.TextBox_avgvc.Text = "0"
        Me.TextBox_avgvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Honeydew
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 105)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "平均值："
        '
        'TextBox_minvc
        '
        Me.TextBox_minvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvc.Name = "TextBox_minvc"
        Me.TextBox_minvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvc.TabIndex = 11
        Me.TextBox_minvc.Text = "0"
        Me.TextBox_minvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Honeydew
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 14)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "最小值："
        '
        'TextBox_maxvc
        '
        Me.TextBox_maxvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvc.Name = "TextBox_maxvc"
        Me.TextBox_maxvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvc.TabIndex = 9
        Me.TextBox_maxvc.Text = "0"
        Me.TextBox_maxvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Honeydew
        Me.Label35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 31)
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
        Me.GroupBox_F.Location = New System.Drawing.Point(568, 295)
        Me.GroupBox_F.Name = "GroupBox_F"
        Me.GroupBox_F.Size = New System.Drawing.Size(137, 141)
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
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "A相电流"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(72, 104)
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
        Me.Label61.Location = New System.Drawing.Point(6, 105)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 16)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "平均值："
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(72, 66)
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
        Me.Label62.Location = New System.Drawing.Point(6, 67)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "最小值："
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(72, 30)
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
        Me.Label63.Location = New System.Drawing.Point(6, 31)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 16)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "最大值："
        '
        'TextBox_avgf
        '
        Me.TextBox_avgf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgf.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgf.Name = "TextBox_avgf"
        Me.TextBox_avgf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgf.TabIndex = 13
        Me.TextBox_avgf.Text = "0"
        Me.TextBox_avgf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Honeydew
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(6, 105)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 14)
        Me.Label64.TabIndex = 12
        Me.Label64.Text = "平均值："
        '
        'TextBox_minf
        '
        Me.TextBox_minf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minf.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minf.Name = "TextBox_minf"
        Me.TextBox_minf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minf.TabIndex = 11
        Me.TextBox_minf.Text = "0"
        Me.TextBox_minf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Honeydew
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(6, 67)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "最小值："
        '
        'TextBox_maxf
        '
        Me.TextBox_maxf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxf.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxf.Name = "TextBox_maxf"
        Me.TextBox_maxf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxf.TabIndex = 9
        Me.TextBox_maxf.Text = "0"
        Me.TextBox_maxf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Honeydew
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 31)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 14)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "最大值："
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_en_calt_count)
        Me.GroupBox7.Controls.Add(Me.TextBox_calt_count)
        Me.GroupBox7.Location = New System.Drawing.Point(711, 317)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(146, 53)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采集次数"
        Me.GroupBox7.Visible = False
        '
        'CheckBox_en_calt_count
        '
        Me.CheckBox_en_calt_count.AutoSize = True
        Me.CheckBox_en_calt_count.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox_en_calt_count.Name = "CheckBox_en_calt_count"
        Me.CheckBox_en_calt_count.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox_en_calt_count.TabIndex = 17
        Me.CheckBox_en_calt_count.Text = "使能"
        Me.CheckBox_en_calt_count.UseVisualStyleBackColor = True
        '
        'TextBox_calt_count
        '
        Me.TextBox_calt_count.Location = New System.Drawing.Point(70, 16)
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
        Me.GroupBox_PF.Location = New System.Drawing.Point(428, 295)
        Me.GroupBox_PF.Name = "GroupBox_PF"
        Me.GroupBox_PF.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_PF.TabIndex = 22
        Me.GroupBox_PF.TabStop = False
        Me.GroupBox_PF.Text = "功率因数:"
        Me.GroupBox_PF.Visible = False
        '
        'TextBox_avgpf
        '
        Me.TextBox_avgpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpf.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpf.Name = "TextBox_avgpf"
        Me.TextBox_avgpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpf.TabIndex = 13
        Me.TextBox_avgpf.Text = "0"
        Me.TextBox_avgpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Honeydew
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 105)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(63, 14)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "平均值："
        '
        'TextBox_minpf
        '
        Me.TextBox_minpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpf.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpf.Name = "TextBox_minpf"
        Me.TextBox_minpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpf.TabIndex = 11
        Me.TextBox_minpf.Text = "0"
        Me.TextBox_minpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Honeydew
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(6, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 14)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "最小值："
        '
        'TextBox_maxpf
        '
        Me.TextBox_maxpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpf.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpf.Name = "TextBox_maxpf"
        Me.TextBox_maxpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpf.TabIndex = 9
        Me.TextBox_maxpf.Text = "0"
        Me.TextBox_maxpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Honeydew
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(6, 31)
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
        Me.GroupBox_S.Location = New System.Drawing.Point(284, 295)
        Me.GroupBox_S.Name = "GroupBox_S"
        Me.GroupBox_S.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_S.TabIndex = 21
        Me.GroupBox_S.TabStop = False
        Me.GroupBox_S.Text = "视在功率:"
        Me.GroupBox_S.Visible = False
        '
        'TextBox_avgs
        '
        Me.TextBox_avgs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgs.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgs.Name = "TextBox_avgs"
        Me.TextBox_avgs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgs.TabIndex = 13
        Me.TextBox_avgs.Text = "0"
        Me.TextBox_avgs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Honeydew
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(6, 105)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 14)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "平均值："
        '
        'TextBox_mins
        '
        Me.TextBox_mins.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_mins.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_mins.Name = "TextBox_mins"
        Me.TextBox_mins.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_mins.TabIndex = 11
        Me.TextBox_mins.Text = "0"
        Me.TextBox_mins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Honeydew
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(6, 67)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 14)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "最小值："
        '
        'TextBox_maxs
        '
        Me.TextBox_maxs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxs.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxs.Name = "TextBox_maxs"
        Me.TextBox_maxs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxs.TabIndex = 9
        Me.TextBox_maxs.Text = "0"
        Me.TextBox_maxs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Honeydew
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 31)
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
        Me.GroupBox_VB.Name = "GroupBox_VB"
        Me.GroupBox_VB.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_VB.TabIndex = 17
        Me.GroupBox_VB.TabStop = False
        Me.GroupBox_VB.Text = "2路电压:"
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
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "A相电流"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(72, 104)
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
        Me.Label36.Location = New System.Drawing.Point(6, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 16)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "平均值："
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(72, 66)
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
        Me.Label37.Location = New System.Drawing.Point(6, 67)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "最小值："
    End Sub
End Class
