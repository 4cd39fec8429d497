Partial Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GroupBox_VI12
        '
        Me.GroupBox_VI12.Location = New System.Drawing.Point(603, 184)
        Me.GroupBox_VI12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI12.Name = "GroupBox_VI12"
        Me.GroupBox_VI12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI12.Size = New System.Drawing.Size(181, 176)
        Me.GroupBox_VI12.TabIndex = 48
        Me.GroupBox_VI12.TabStop = False
        Me.GroupBox_VI12.Text = "12路:"
        Me.GroupBox_VI12.Visible = False
        '
        'TextBox_avgvi12
        '
        Me.TextBox_avgvi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi12.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi12.Name = "TextBox_avgvi12"
        Me.TextBox_avgvi12.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi12.TabIndex = 13
        Me.TextBox_avgvi12.Text = "0"
        Me.TextBox_avgvi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Honeydew
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(8, 131)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 18)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "平均值："
        '
        'TextBox_minvi12
        '
        Me.TextBox_minvi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi12.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi12.Name = "TextBox_minvi12"
        Me.TextBox_minvi12.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi12.TabIndex = 11
        Me.TextBox_minvi12.Text = "0"
        Me.TextBox_minvi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Honeydew
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(8, 84)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 18)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "最小值："
        '
        'TextBox_maxvi12
        '
        Me.TextBox_maxvi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi12.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi12.Name = "TextBox_maxvi12"
        Me.TextBox_maxvi12.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxvi12.TabIndex = 9
        Me.TextBox_maxvi12.Text = "0"
        Me.TextBox_maxvi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Honeydew
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(8, 39)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 18)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "最大值："
        '
        'GroupBox_VI11
        '
        Me.GroupBox_VI11.Controls.Add(Me.GroupBox19)
        Me.GroupBox_VI11.Controls.Add(Me.TextBox_avgvi11)
        Me.GroupBox_VI11.Controls.Add(Me.Label85)
        Me.GroupBox_VI11.Controls.Add(Me.TextBox_minvi11)
        Me.GroupBox_VI11.Controls.Add(Me.Label86)
        Me.GroupBox_VI11.Controls.Add(Me.TextBox_maxvi11)
        Me.GroupBox_VI11.Controls.Add(Me.Label87)
        Me.GroupBox_VI11.Location = New System.Drawing.Point(405, 184)
        Me.GroupBox_VI11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI11.Name = "GroupBox_VI11"
        Me.GroupBox_VI11.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI11.Size = New System.Drawing.Size(183, 174)
        Me.GroupBox_VI11.TabIndex = 47
        Me.GroupBox_VI11.TabStop = False
        Me.GroupBox_VI11.Text = "11路:"
        Me.GroupBox_VI11.Visible = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox31)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.TextBox32)
        Me.GroupBox19.Controls.Add(Me.Label83)
        Me.GroupBox19.Controls.Add(Me.TextBox33)
        Me.GroupBox19.Controls.Add(Me.Label84)
        Me.GroupBox19.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox19.TabIndex = 14
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "A相电流"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(96, 130)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(92, 27)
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
        Me.Label82.Location = New System.Drawing.Point(8, 131)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(89, 20)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "平均值："
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(96, 81)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(92, 27)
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
        Me.Label83.Location = New System.Drawing.Point(8, 84)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(89, 20)
        Me.Label83.TabIndex = 10
        Me.Label83.Text = "最小值："
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(96, 39)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(92, 27)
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
        Me.Label84.Location = New System.Drawing.Point(8, 39)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(89, 20)
        Me.Label84.TabIndex = 8
        Me.Label84.Text = "最大值："
        '
        'TextBox_avgvi11
        '
        Me.TextBox_avgvi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi11.Location = New System.Drawing.Point(83, 129)
        Me.TextBox_avgvi11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi11.Name = "TextBox_avgvi11"
        Me.TextBox_avgvi11.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi11.TabIndex = 13
        Me.TextBox_avgvi11.Text = "0"
        Me.TextBox_avgvi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Honeydew
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(8, 131)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(80, 18)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "平均值："
        '
        'TextBox_minvi11
        '
        Me.TextBox_minvi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi11.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minvi11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi11.Name = "TextBox_minvi11"
        Me.TextBox_minvi11.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minvi11.TabIndex = 11
        Me.TextBox_minvi11.Text = "0"
        Me.TextBox_minvi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Honeydew
        Me.Label86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(8, 84)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(80, 18)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "最小值："
        '
        'TextBox_maxvi11
        '
        Me.TextBox_maxvi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi11.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxvi11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi11.Name = "TextBox_maxvi11"
        Me.TextBox_maxvi11.Size = New System.Drawing.Size(92, 27)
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
        Me.Label87.Location = New System.Drawing.Point(8, 39)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI10.Location = New System.Drawing.Point(208, 186)
        Me.GroupBox_VI10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI10.Name = "GroupBox_VI10"
        Me.GroupBox_VI10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI10.Size = New System.Drawing.Size(176, 174)
        Me.GroupBox_VI10.TabIndex = 46
        Me.GroupBox_VI10.TabStop = False
        Me.GroupBox_VI10.Text = "10路:"
        Me.GroupBox_VI10.Visible = False
        '
        'TextBox_avgvi10
        '
        Me.TextBox_avgvi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi10.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi10.Name = "TextBox_avgvi10"
        Me.TextBox_avgvi10.Size = New System.Drawing.Size(92, 27)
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
        Me.Label88.Location = New System.Drawing.Point(8, 131)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(80, 18)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "平均值："
        '
        'TextBox_minvi10
        '
        Me.TextBox_minvi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi10.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi10.Name = "TextBox_minvi10"
        Me.TextBox_minvi10.Size = New System.Drawing.Size(92, 27)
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
        Me.Label89.Location = New System.Drawing.Point(8, 84)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(80, 18)
        Me.Label89.TabIndex = 10
        Me.Label89.Text = "最小值："
        '
        'TextBox_maxvi10
        '
        Me.TextBox_maxvi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi10.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi10.Name = "TextBox_maxvi10"
        Me.TextBox_maxvi10.Size = New System.Drawing.Size(92, 27)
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
        Me.Label90.Location = New System.Drawing.Point(8, 39)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI9.Location = New System.Drawing.Point(13, 186)
        Me.GroupBox_VI9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI9.Name = "GroupBox_VI9"
        Me.GroupBox_VI9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI9.Size = New System.Drawing.Size(181, 174)
        Me.GroupBox_VI9.TabIndex = 45
        Me.GroupBox_VI9.TabStop = False
        Me.GroupBox_VI9.Text = "9路:"
        Me.GroupBox_VI9.Visible = False
        '
        'TextBox_avgvi9
        '
        Me.TextBox_avgvi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi9.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi9.Name = "TextBox_avgvi9"
        Me.TextBox_avgvi9.Size = New System.Drawing.Size(92, 27)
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
        Me.Label91.Location = New System.Drawing.Point(8, 131)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(80, 18)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "平均值："
        '
        'TextBox_minvi9
        '
        Me.TextBox_minvi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi9.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi9.Name = "TextBox_minvi9"
        Me.TextBox_minvi9.Size = New System.Drawing.Size(92, 27)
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
        Me.Label92.Location = New System.Drawing.Point(8, 84)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 18)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "最小值："
        '
        'TextBox_maxvi9
        '
        Me.TextBox_maxvi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi9.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi9.Name = "TextBox_maxvi9"
        Me.TextBox_maxvi9.Size = New System.Drawing.Size(92, 27)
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
        Me.Label93.Location = New System.Drawing.Point(8, 39)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI8.Location = New System.Drawing.Point(1381, 9)
        Me.GroupBox_VI8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI8.Name = "GroupBox_VI8"
        Me.GroupBox_VI8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI8.Size = New System.Drawing.Size(183, 174)
        Me.GroupBox_VI8.TabIndex = 44
        Me.GroupBox_VI8.TabStop = False
        Me.GroupBox_VI8.Text = "8路:"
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
        Me.GroupBox23.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "A相电流"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(96, 130)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(92, 27)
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
        Me.Label94.Location = New System.Drawing.Point(8, 131)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(89, 20)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "平均值："
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(96, 81)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(92, 27)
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
        Me.Label95.Location = New System.Drawing.Point(8, 84)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(89, 20)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "最小值："
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(96, 39)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(92, 27)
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
        Me.Label96.Location = New System.Drawing.Point(8, 39)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(89, 20)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "最大值："
        '
        'TextBox_avgvi8
        '
        Me.TextBox_avgvi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi8.Location = New System.Drawing.Point(83, 129)
        Me.TextBox_avgvi8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi8.Name = "TextBox_avgvi8"
        Me.TextBox_avgvi8.Size = New System.Drawing.Size(92, 27)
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
        Me.Label97.Location = New System.Drawing.Point(8, 131)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(80, 18)
        Me.Label97.TabIndex = 12
        Me.Label97.Text = "平均值："
        '
        'TextBox_minvi8
        '
        Me.TextBox_minvi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi8.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minvi8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi8.Name = "TextBox_minvi8"
        Me.TextBox_minvi8.Size = New System.Drawing.Size(92, 27)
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
        Me.Label98.Location = New System.Drawing.Point(8, 84)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(80, 18)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "最小值："
        '
        'TextBox_maxvi8
        '
        Me.TextBox_maxvi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi8.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxvi8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi8.Name = "TextBox_maxvi8"
        Me.TextBox_maxvi8.Size = New System.Drawing.Size(92, 27)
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
        Me.Label99.Location = New System.Drawing.Point(8, 39)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI7.Location = New System.Drawing.Point(1189, 9)
        Me.GroupBox_VI7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI7.Name = "GroupBox_VI7"
        Me.GroupBox_VI7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI7.Size = New System.Drawing.Size(176, 174)
        Me.GroupBox_VI7.TabIndex = 43
        Me.GroupBox_VI7.TabStop = False
        Me.GroupBox_VI7.Text = "7路:"
        Me.GroupBox_VI7.Visible = False
        '
        'TextBox_avgvi7
        '
        Me.TextBox_avgvi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi7.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi7.Name = "TextBox_avgvi7"
        Me.TextBox_avgvi7.Size = New System.Drawing.Size(92, 27)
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
        Me.Label100.Location = New System.Drawing.Point(8, 131)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 18)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "平均值："
        '
        'TextBox_minvi7
        '
        Me.TextBox_minvi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi7.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi7.Name = "TextBox_minvi7"
        Me.TextBox_minvi7.Size = New System.Drawing.Size(92, 27)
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
        Me.Label101.Location = New System.Drawing.Point(8, 84)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(80, 18)
        Me.Label101.TabIndex = 10
        Me.Label101.Text = "最小值："
        '
        'TextBox_maxvi7
        '
        Me.TextBox_maxvi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi7.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi7.Name = "TextBox_maxvi7"
        Me.TextBox_maxvi7.Size = New System.Drawing.Size(92, 27)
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
        Me.Label102.Location = New System.Drawing.Point(8, 39)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI6.Location = New System.Drawing.Point(983, 6)
        Me.GroupBox_VI6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI6.Name = "GroupBox_VI6"
        Me.GroupBox_VI6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI6.Size = New System.Drawing.Size(181, 171)
        Me.GroupBox_VI6.TabIndex = 37
        Me.GroupBox_VI6.TabStop = False
        Me.GroupBox_VI6.Text = "6路:"
        Me.GroupBox_VI6.Visible = False
        '
        'TextBox_avgvi6
        '
        Me.TextBox_avgvi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi6.Location = New System.Drawing.Point(80, 129)
        Me.TextBox_avgvi6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi6.Name = "TextBox_avgvi6"
        Me.TextBox_avgvi6.Size = New System.Drawing.Size(92, 27)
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
        Me.Label33.Location = New System.Drawing.Point(8, 131)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 18)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "平均值："
        '
        'TextBox_minvi6
        '
        Me.TextBox_minvi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi6.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minvi6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minvi6.Name = "TextBox_minvi6"
        Me.TextBox_minvi6.Size = New System.Drawing.Size(92, 27)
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
        Me.Label34.Location = New System.Drawing.Point(8, 84)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 18)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "最小值："
        '
        'TextBox_maxvi6
        '
        Me.TextBox_maxvi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi6.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxvi6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxvi6.Name = "TextBox_maxvi6"
        Me.TextBox_maxvi6.Size = New System.Drawing.Size(92, 27)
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
        Me.Label35.Location = New System.Drawing.Point(8, 39)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_VI17.Location = New System.Drawing.Point(9, 362)
        Me.GroupBox_VI17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI17.Name = "GroupBox_VI17"
        Me.GroupBox_VI17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_VI17.Size = New System.Drawing.Size(183, 176)
        Me.GroupBox_VI17.TabIndex = 42
        Me.GroupBox_VI17.TabStop = False
        Me.GroupBox_VI17.Text = "17路:"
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
        Me.GroupBox6.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "A相电流"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(96, 130)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(92, 27)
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
        Me.Label61.Location = New System.Drawing.Point(8, 131)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(89, 20)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "平均值："
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(96, 81)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(92, 27)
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
        Me.Label62.Location = New System.Drawing.Point(8, 84)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(89, 20)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "最小值："
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(96, 39)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(92, 27)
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
        Me.Label63.Location = New System.Drawing.Point(8, 39)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(89, 20)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "最大值："
        '
        'TextBox_avgvi17
        '
        Me.TextBox_avgvi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi17.Location = New System.Drawing.Point(83, 129)
        Me.TextBox_avgvi17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgvi17.Name = "TextBox_avgvi17"
        Me.TextBox_avgvi17.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgvi17.TabIndex = 13
        Me.TextBox_avgvi17.Text = "0"
        Me.TextBox_avgvi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Honeydew
    End Sub
End Class
