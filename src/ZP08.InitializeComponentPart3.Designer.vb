Partial Class ZP08
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_maxvi11
        '
        Me.TextBox_maxvi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi11.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi11.Name = "TextBox_maxvi11"
        Me.TextBox_maxvi11.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi11.TabIndex = 9
        Me.TextBox_maxvi11.Text = "0"
        Me.TextBox_maxvi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI10
        '
        Me.GroupBox_VI10.Controls.Add(Me.TextBox_avgvi10)
        Me.GroupBox_VI10.Controls.Add(Me.Label88)
        Me.GroupBox_VI10.Controls.Add(Me.TextBox_minvi10)
        Me.GroupBox_VI10.Controls.Add(Me.Label89)
        Me.GroupBox_VI10.Controls.Add(Me.TextBox_maxvi10)
        Me.GroupBox_VI10.Controls.Add(Me.Label90)
        Me.GroupBox_VI10.Location = New System.Drawing.Point(156, 149)
        Me.GroupBox_VI10.Name = "GroupBox_VI10"
        Me.GroupBox_VI10.Size = New System.Drawing.Size(132, 139)
        Me.GroupBox_VI10.TabIndex = 46
        Me.GroupBox_VI10.TabStop = False
        Me.GroupBox_VI10.Text = "I2:"
        Me.GroupBox_VI10.Visible = False
        '
        'TextBox_avgvi10
        '
        Me.TextBox_avgvi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi10.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi10.Name = "TextBox_avgvi10"
        Me.TextBox_avgvi10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi10.TabIndex = 13
        Me.TextBox_avgvi10.Text = "0"
        Me.TextBox_avgvi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi10
        '
        Me.TextBox_minvi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi10.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi10.Name = "TextBox_minvi10"
        Me.TextBox_minvi10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi10.TabIndex = 11
        Me.TextBox_minvi10.Text = "0"
        Me.TextBox_minvi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi10
        '
        Me.TextBox_maxvi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi10.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi10.Name = "TextBox_maxvi10"
        Me.TextBox_maxvi10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi10.TabIndex = 9
        Me.TextBox_maxvi10.Text = "0"
        Me.TextBox_maxvi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI9
        '
        Me.GroupBox_VI9.Controls.Add(Me.TextBox_avgvi9)
        Me.GroupBox_VI9.Controls.Add(Me.Label91)
        Me.GroupBox_VI9.Controls.Add(Me.TextBox_minvi9)
        Me.GroupBox_VI9.Controls.Add(Me.Label92)
        Me.GroupBox_VI9.Controls.Add(Me.TextBox_maxvi9)
        Me.GroupBox_VI9.Controls.Add(Me.Label93)
        Me.GroupBox_VI9.Location = New System.Drawing.Point(10, 149)
        Me.GroupBox_VI9.Name = "GroupBox_VI9"
        Me.GroupBox_VI9.Size = New System.Drawing.Size(136, 139)
        Me.GroupBox_VI9.TabIndex = 45
        Me.GroupBox_VI9.TabStop = False
        Me.GroupBox_VI9.Text = "I1:"
        Me.GroupBox_VI9.Visible = False
        '
        'TextBox_avgvi9
        '
        Me.TextBox_avgvi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi9.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi9.Name = "TextBox_avgvi9"
        Me.TextBox_avgvi9.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi9.TabIndex = 13
        Me.TextBox_avgvi9.Text = "0"
        Me.TextBox_avgvi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi9
        '
        Me.TextBox_minvi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi9.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi9.Name = "TextBox_minvi9"
        Me.TextBox_minvi9.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi9.TabIndex = 11
        Me.TextBox_minvi9.Text = "0"
        Me.TextBox_minvi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi9
        '
        Me.TextBox_maxvi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi9.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi9.Name = "TextBox_maxvi9"
        Me.TextBox_maxvi9.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi9.TabIndex = 9
        Me.TextBox_maxvi9.Text = "0"
        Me.TextBox_maxvi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI8
        '
        Me.GroupBox_VI8.Controls.Add(Me.GroupBox23)
        Me.GroupBox_VI8.Controls.Add(Me.TextBox_avgvi8)
        Me.GroupBox_VI8.Controls.Add(Me.Label97)
        Me.GroupBox_VI8.Controls.Add(Me.TextBox_minvi8)
        Me.GroupBox_VI8.Controls.Add(Me.Label98)
        Me.GroupBox_VI8.Controls.Add(Me.TextBox_maxvi8)
        Me.GroupBox_VI8.Controls.Add(Me.Label99)
        Me.GroupBox_VI8.Location = New System.Drawing.Point(1036, 7)
        Me.GroupBox_VI8.Name = "GroupBox_VI8"
        Me.GroupBox_VI8.Size = New System.Drawing.Size(137, 139)
        Me.GroupBox_VI8.TabIndex = 44
        Me.GroupBox_VI8.TabStop = False
        Me.GroupBox_VI8.Text = "V8:"
        Me.GroupBox_VI8.Visible = False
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
        Me.TextBox44.Location = New System.Drawing.Point(72, 65)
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
        Me.TextBox45.Location = New System.Drawing.Point(72, 31)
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
        'TextBox_avgvi8
        '
        Me.TextBox_avgvi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi8.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi8.Name = "TextBox_avgvi8"
        Me.TextBox_avgvi8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi8.TabIndex = 13
        Me.TextBox_avgvi8.Text = "0"
        Me.TextBox_avgvi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi8
        '
        Me.TextBox_minvi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi8.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi8.Name = "TextBox_minvi8"
        Me.TextBox_minvi8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi8.TabIndex = 11
        Me.TextBox_minvi8.Text = "0"
        Me.TextBox_minvi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi8
        '
        Me.TextBox_maxvi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi8.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi8.Name = "TextBox_maxvi8"
        Me.TextBox_maxvi8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi8.TabIndex = 9
        Me.TextBox_maxvi8.Text = "0"
        Me.TextBox_maxvi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI7
        '
        Me.GroupBox_VI7.Controls.Add(Me.TextBox_avgvi7)
        Me.GroupBox_VI7.Controls.Add(Me.Label100)
        Me.GroupBox_VI7.Controls.Add(Me.TextBox_minvi7)
        Me.GroupBox_VI7.Controls.Add(Me.Label101)
        Me.GroupBox_VI7.Controls.Add(Me.TextBox_maxvi7)
        Me.GroupBox_VI7.Controls.Add(Me.Label102)
        Me.GroupBox_VI7.Location = New System.Drawing.Point(892, 7)
        Me.GroupBox_VI7.Name = "GroupBox_VI7"
        Me.GroupBox_VI7.Size = New System.Drawing.Size(132, 139)
        Me.GroupBox_VI7.TabIndex = 43
        Me.GroupBox_VI7.TabStop = False
        Me.GroupBox_VI7.Text = "V7:"
        Me.GroupBox_VI7.Visible = False
        '
        'TextBox_avgvi7
        '
        Me.TextBox_avgvi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi7.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi7.Name = "TextBox_avgvi7"
        Me.TextBox_avgvi7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi7.TabIndex = 13
        Me.TextBox_avgvi7.Text = "0"
        Me.TextBox_avgvi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi7
        '
        Me.TextBox_minvi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi7.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi7.Name = "TextBox_minvi7"
        Me.TextBox_minvi7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi7.TabIndex = 11
        Me.TextBox_minvi7.Text = "0"
        Me.TextBox_minvi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi7
        '
        Me.TextBox_maxvi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi7.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi7.Name = "TextBox_maxvi7"
        Me.TextBox_maxvi7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi7.TabIndex = 9
        Me.TextBox_maxvi7.Text = "0"
        Me.TextBox_maxvi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI6
        '
        Me.GroupBox_VI6.Controls.Add(Me.TextBox_avgvi6)
        Me.GroupBox_VI6.Controls.Add(Me.Label33)
        Me.GroupBox_VI6.Controls.Add(Me.TextBox_minvi6)
        Me.GroupBox_VI6.Controls.Add(Me.Label34)
        Me.GroupBox_VI6.Controls.Add(Me.TextBox_maxvi6)
        Me.GroupBox_VI6.Controls.Add(Me.Label35)
        Me.GroupBox_VI6.Location = New System.Drawing.Point(737, 5)
        Me.GroupBox_VI6.Name = "GroupBox_VI6"
        Me.GroupBox_VI6.Size = New System.Drawing.Size(136, 137)
        Me.GroupBox_VI6.TabIndex = 37
        Me.GroupBox_VI6.TabStop = False
        Me.GroupBox_VI6.Text = "V6:"
        Me.GroupBox_VI6.Visible = False
        '
        'TextBox_avgvi6
        '
        Me.TextBox_avgvi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi6.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi6.Name = "TextBox_avgvi6"
        Me.TextBox_avgvi6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi6.TabIndex = 13
        Me.TextBox_avgvi6.Text = "0"
        Me.TextBox_avgvi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi6
        '
        Me.TextBox_minvi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi6.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi6.Name = "TextBox_minvi6"
        Me.TextBox_minvi6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi6.TabIndex = 11
        Me.TextBox_minvi6.Text = "0"
        Me.TextBox_minvi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi6
        '
        Me.TextBox_maxvi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi6.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi6.Name = "TextBox_maxvi6"
        Me.TextBox_maxvi6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi6.TabIndex = 9
        Me.TextBox_maxvi6.Text = "0"
        Me.TextBox_maxvi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI17
        '
        Me.GroupBox_VI17.Controls.Add(Me.GroupBox6)
        Me.GroupBox_VI17.Controls.Add(Me.TextBox_avgvi17)
        Me.GroupBox_VI17.Controls.Add(Me.Label64)
        Me.GroupBox_VI17.Controls.Add(Me.TextBox_minvi17)
        Me.GroupBox_VI17.Controls.Add(Me.Label65)
        Me.GroupBox_VI17.Controls.Add(Me.TextBox_maxvi17)
        Me.GroupBox_VI17.Controls.Add(Me.Label66)
        Me.GroupBox_VI17.Location = New System.Drawing.Point(7, 290)
        Me.GroupBox_VI17.Name = "GroupBox_VI17"
        Me.GroupBox_VI17.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI17.TabIndex = 42
        Me.GroupBox_VI17.TabStop = False
        Me.GroupBox_VI17.Text = "P1:"
        Me.GroupBox_VI17.Visible = False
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
        Me.TextBox11.Location = New System.Drawing.Point(72, 65)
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
        Me.TextBox12.Location = New System.Drawing.Point(72, 31)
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
        'TextBox_avgvi17
        '
        Me.TextBox_avgvi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi17.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi17.Name = "TextBox_avgvi17"
        Me.TextBox_avgvi17.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi17.TabIndex = 13
        Me.TextBox_avgvi17.Text = "0"
        Me.TextBox_avgvi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi17
        '
        Me.TextBox_minvi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi17.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi17.Name = "TextBox_minvi17"
        Me.TextBox_minvi17.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi17.TabIndex = 11
        Me.TextBox_minvi17.Text = "0"
        Me.TextBox_minvi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi17
        '
        Me.TextBox_maxvi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi17.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi17.Name = "TextBox_maxvi17"
        Me.TextBox_maxvi17.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi17.TabIndex = 9
        Me.TextBox_maxvi17.Text = "0"
        Me.TextBox_maxvi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.GroupBox7.Location = New System.Drawing.Point(1022, 444)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(146, 53)
        Me.GroupBox7.TabIndex = 36
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采集次数"
        Me.GroupBox7.Visible = False
        '
        'CheckBox_en_calt_count
        '
        Me.CheckBox_en_calt_count.AutoSize = True
        Me.CheckBox_en_calt_count.Location = New System.Drawing.Point(8, 23)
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
        Me.TextBox_calt_count.Text = "1000"
        Me.TextBox_calt_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_VI16
        '
        Me.GroupBox_VI16.Controls.Add(Me.TextBox_avgvi16)
        Me.GroupBox_VI16.Controls.Add(Me.Label67)
        Me.GroupBox_VI16.Controls.Add(Me.TextBox_minvi16)
        Me.GroupBox_VI16.Controls.Add(Me.Label68)
        Me.GroupBox_VI16.Controls.Add(Me.TextBox_maxvi16)
        Me.GroupBox_VI16.Controls.Add(Me.Label69)
        Me.GroupBox_VI16.Location = New System.Drawing.Point(1033, 151)
        Me.GroupBox_VI16.Name = "GroupBox_VI16"
        Me.GroupBox_VI16.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_VI16.TabIndex = 41
        Me.GroupBox_VI16.TabStop = False
        Me.GroupBox_VI16.Text = "I8:"
        Me.GroupBox_VI16.Visible = False
        '
        'TextBox_avgvi16
        '
        Me.TextBox_avgvi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi16.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi16.Name = "TextBox_avgvi16"
        Me.TextBox_avgvi16.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi16.TabIndex = 13
        Me.TextBox_avgvi16.Text = "0"
        Me.TextBox_avgvi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi16
        '
        Me.TextBox_minvi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi16.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi16.Name = "TextBox_minvi16"
        Me.TextBox_minvi16.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi16.TabIndex = 11
        Me.TextBox_minvi16.Text = "0"
        Me.TextBox_minvi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi16
        '
        Me.TextBox_maxvi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi16.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi16.Name = "TextBox_maxvi16"
        Me.TextBox_maxvi16.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi16.TabIndex = 9
        Me.TextBox_maxvi16.Text = "0"
        Me.TextBox_maxvi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI15
        '
        Me.GroupBox_VI15.Controls.Add(Me.TextBox_avgvi15)
        Me.GroupBox_VI15.Controls.Add(Me.Label70)
        Me.GroupBox_VI15.Controls.Add(Me.TextBox_minvi15)
        Me.GroupBox_VI15.Controls.Add(Me.Label71)
        Me.GroupBox_VI15.Controls.Add(Me.TextBox_maxvi15)
        Me.GroupBox_VI15.Controls.Add(Me.Label72)
        Me.GroupBox_VI15.Location = New System.Drawing.Point(886, 150)
        Me.GroupBox_VI15.Name = "GroupBox_VI15"
        Me.GroupBox_VI15.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_VI15.TabIndex = 40
        Me.GroupBox_VI15.TabStop = False
        Me.GroupBox_VI15.Text = "I7:"
        Me.GroupBox_VI15.Visible = False
        '
        'TextBox_avgvi15
        '
        Me.TextBox_avgvi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi15.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi15.Name = "TextBox_avgvi15"
        Me.TextBox_avgvi15.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi15.TabIndex = 13
        Me.TextBox_avgvi15.Text = "0"
        Me.TextBox_avgvi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi15
        '
        Me.TextBox_minvi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi15.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi15.Name = "TextBox_minvi15"
        Me.TextBox_minvi15.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi15.TabIndex = 11
        Me.TextBox_minvi15.Text = "0"
        Me.TextBox_minvi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi15
        '
        Me.TextBox_maxvi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi15.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi15.Name = "TextBox_maxvi15"
        Me.TextBox_maxvi15.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi15.TabIndex = 9
        Me.TextBox_maxvi15.Text = "0"
        Me.TextBox_maxvi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI5
        '
        Me.GroupBox_VI5.Controls.Add(Me.GroupBox14)
        Me.GroupBox_VI5.Controls.Add(Me.TextBox_avgvi5)
        Me.GroupBox_VI5.Controls.Add(Me.Label39)
        Me.GroupBox_VI5.Controls.Add(Me.TextBox_minvi5)
        Me.GroupBox_VI5.Controls.Add(Me.Label40)
        Me.GroupBox_VI5.Controls.Add(Me.TextBox_maxvi5)
        Me.GroupBox_VI5.Controls.Add(Me.Label41)
        Me.GroupBox_VI5.Location = New System.Drawing.Point(588, 7)
        Me.GroupBox_VI5.Name = "GroupBox_VI5"
        Me.GroupBox_VI5.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_VI5.TabIndex = 35
        Me.GroupBox_VI5.TabStop = False
        Me.GroupBox_VI5.Text = "V5:"
        Me.GroupBox_VI5.Visible = False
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
        Me.TextBox5.Location = New System.Drawing.Point(72, 65)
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
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(72, 31)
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
        'TextBox_avgvi5
        '
        Me.TextBox_avgvi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi5.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi5.Name = "TextBox_avgvi5"
        Me.TextBox_avgvi5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi5.TabIndex = 13
        Me.TextBox_avgvi5.Text = "0"
        Me.TextBox_avgvi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_minvi5
        '
        Me.TextBox_minvi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi5.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi5.Name = "TextBox_minvi5"
        Me.TextBox_minvi5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi5.TabIndex = 11
        Me.TextBox_minvi5.Text = "0"
        Me.TextBox_minvi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TextBox_maxvi5
        '
        Me.TextBox_maxvi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi5.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi5.Name = "TextBox_maxvi5"
        Me.TextBox_maxvi5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi5.TabIndex = 9
        Me.TextBox_maxvi5.Text = "0"
        Me.TextBox_maxvi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'GroupBox_VI14
        '
        Me.GroupBox_VI14.Controls.Add(Me.GroupBox16)
        Me.GroupBox_VI14.Controls.Add(Me.TextBox_avgvi14)
        Me.GroupBox_VI14.Controls.Add(Me.Label76)
        Me.GroupBox_VI14.Controls.Add(Me.TextBox_minvi14)
        Me.GroupBox_VI14.Controls.Add(Me.Label77)
        Me.GroupBox_VI14.Controls.Add(Me.TextBox_maxvi14)
        Me.GroupBox_VI14.Controls.Add(Me.Label78)
        Me.GroupBox_VI14.Location = New System.Drawing.Point(737, 150)
        Me.GroupBox_VI14.Name = "GroupBox_VI14"
        Me.GroupBox_VI14.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI14.TabIndex = 39
        Me.GroupBox_VI14.TabStop = False
        Me.GroupBox_VI14.Text = "I6:"
        Me.GroupBox_VI14.Visible = False
        '
    End Sub

End Class
