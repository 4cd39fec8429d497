Partial Class AGC44
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label190)
        Me.GroupBox9.Controls.Add(Me.TextBox_FVARHA3)
        Me.GroupBox9.Controls.Add(Me.Label191)
        Me.GroupBox9.Controls.Add(Me.TextBox_FKWHA3)
        Me.GroupBox9.Controls.Add(Me.Label192)
        Me.GroupBox9.Controls.Add(Me.TextBox_NKWHA3)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox9.Location = New System.Drawing.Point(10, 306)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(802, 139)
        Me.GroupBox9.TabIndex = 44
        Me.GroupBox9.TabStop = False
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Honeydew
        Me.Label181.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label181.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label181.Location = New System.Drawing.Point(529, 113)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(112, 16)
        Me.Label181.TabIndex = 41
        Me.Label181.Text = "9路反相无功："
        '
        'TextBox_NVARHC3
        '
        Me.TextBox_NVARHC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHC3.Location = New System.Drawing.Point(651, 113)
        Me.TextBox_NVARHC3.Name = "TextBox_NVARHC3"
        Me.TextBox_NVARHC3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHC3.TabIndex = 42
        Me.TextBox_NVARHC3.Text = "0"
        Me.TextBox_NVARHC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Honeydew
        Me.Label182.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label182.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label182.Location = New System.Drawing.Point(529, 82)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(112, 16)
        Me.Label182.TabIndex = 39
        Me.Label182.Text = "9路正向无功："
        '
        'TextBox_FVARHC3
        '
        Me.TextBox_FVARHC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHC3.Location = New System.Drawing.Point(651, 82)
        Me.TextBox_FVARHC3.Name = "TextBox_FVARHC3"
        Me.TextBox_FVARHC3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHC3.TabIndex = 40
        Me.TextBox_FVARHC3.Text = "0"
        Me.TextBox_FVARHC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Honeydew
        Me.Label183.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label183.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label183.Location = New System.Drawing.Point(530, 24)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(112, 16)
        Me.Label183.TabIndex = 35
        Me.Label183.Text = "9路正向有功："
        '
        'TextBox_FKWHC3
        '
        Me.TextBox_FKWHC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHC3.Location = New System.Drawing.Point(651, 23)
        Me.TextBox_FKWHC3.Name = "TextBox_FKWHC3"
        Me.TextBox_FKWHC3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHC3.TabIndex = 36
        Me.TextBox_FKWHC3.Text = "0"
        Me.TextBox_FKWHC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Honeydew
        Me.Label184.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label184.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label184.Location = New System.Drawing.Point(529, 53)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(112, 16)
        Me.Label184.TabIndex = 37
        Me.Label184.Text = "9路反向有功："
        '
        'TextBox_NKWHC3
        '
        Me.TextBox_NKWHC3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHC3.Location = New System.Drawing.Point(651, 52)
        Me.TextBox_NKWHC3.Name = "TextBox_NKWHC3"
        Me.TextBox_NKWHC3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHC3.TabIndex = 38
        Me.TextBox_NKWHC3.Text = "0"
        Me.TextBox_NKWHC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Honeydew
        Me.Label185.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label185.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label185.Location = New System.Drawing.Point(265, 110)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(112, 16)
        Me.Label185.TabIndex = 33
        Me.Label185.Text = "8路反相无功："
        '
        'TextBox_NVARHB3
        '
        Me.TextBox_NVARHB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHB3.Location = New System.Drawing.Point(387, 110)
        Me.TextBox_NVARHB3.Name = "TextBox_NVARHB3"
        Me.TextBox_NVARHB3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHB3.TabIndex = 34
        Me.TextBox_NVARHB3.Text = "0"
        Me.TextBox_NVARHB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Honeydew
        Me.Label186.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label186.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label186.Location = New System.Drawing.Point(265, 79)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(112, 16)
        Me.Label186.TabIndex = 31
        Me.Label186.Text = "8路正向无功："
        '
        'TextBox_FVARHB3
        '
        Me.TextBox_FVARHB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHB3.Location = New System.Drawing.Point(387, 79)
        Me.TextBox_FVARHB3.Name = "TextBox_FVARHB3"
        Me.TextBox_FVARHB3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHB3.TabIndex = 32
        Me.TextBox_FVARHB3.Text = "0"
        Me.TextBox_FVARHB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Honeydew
        Me.Label187.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label187.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label187.Location = New System.Drawing.Point(266, 21)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(112, 16)
        Me.Label187.TabIndex = 2
        Me.Label187.Text = "8路正向有功："
        '
        'TextBox_FKWHB3
        '
        Me.TextBox_FKWHB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHB3.Location = New System.Drawing.Point(387, 20)
        Me.TextBox_FKWHB3.Name = "TextBox_FKWHB3"
        Me.TextBox_FKWHB3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHB3.TabIndex = 28
        Me.TextBox_FKWHB3.Text = "0"
        Me.TextBox_FKWHB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Honeydew
        Me.Label188.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label188.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label188.Location = New System.Drawing.Point(265, 50)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(112, 16)
        Me.Label188.TabIndex = 29
        Me.Label188.Text = "8路反向有功："
        '
        'TextBox_NKWHB3
        '
        Me.TextBox_NKWHB3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHB3.Location = New System.Drawing.Point(387, 49)
        Me.TextBox_NKWHB3.Name = "TextBox_NKWHB3"
        Me.TextBox_NKWHB3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHB3.TabIndex = 30
        Me.TextBox_NKWHB3.Text = "0"
        Me.TextBox_NKWHB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Honeydew
        Me.Label189.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label189.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label189.Location = New System.Drawing.Point(6, 110)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(112, 16)
        Me.Label189.TabIndex = 25
        Me.Label189.Text = "7路反相无功："
        '
        'TextBox_NVARHA3
        '
        Me.TextBox_NVARHA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHA3.Location = New System.Drawing.Point(128, 110)
        Me.TextBox_NVARHA3.Name = "TextBox_NVARHA3"
        Me.TextBox_NVARHA3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHA3.TabIndex = 26
        Me.TextBox_NVARHA3.Text = "0"
        Me.TextBox_NVARHA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Honeydew
        Me.Label190.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label190.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label190.Location = New System.Drawing.Point(6, 79)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(112, 16)
        Me.Label190.TabIndex = 23
        Me.Label190.Text = "7路正向无功："
        '
        'TextBox_FVARHA3
        '
        Me.TextBox_FVARHA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHA3.Location = New System.Drawing.Point(128, 79)
        Me.TextBox_FVARHA3.Name = "TextBox_FVARHA3"
        Me.TextBox_FVARHA3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHA3.TabIndex = 24
        Me.TextBox_FVARHA3.Text = "0"
        Me.TextBox_FVARHA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Honeydew
        Me.Label191.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label191.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label191.Location = New System.Drawing.Point(7, 21)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(112, 16)
        Me.Label191.TabIndex = 7
        Me.Label191.Text = "7路正向有功："
        '
        'TextBox_FKWHA3
        '
        Me.TextBox_FKWHA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHA3.Location = New System.Drawing.Point(128, 20)
        Me.TextBox_FKWHA3.Name = "TextBox_FKWHA3"
        Me.TextBox_FKWHA3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHA3.TabIndex = 8
        Me.TextBox_FKWHA3.Text = "0"
        Me.TextBox_FKWHA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Honeydew
        Me.Label192.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label192.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label192.Location = New System.Drawing.Point(6, 50)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(112, 16)
        Me.Label192.TabIndex = 21
        Me.Label192.Text = "7路反向有功："
        '
        'TextBox_NKWHA3
        '
        Me.TextBox_NKWHA3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHA3.Location = New System.Drawing.Point(128, 49)
        Me.TextBox_NKWHA3.Name = "TextBox_NKWHA3"
        Me.TextBox_NKWHA3.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHA3.TabIndex = 22
        Me.TextBox_NKWHA3.Text = "0"
        Me.TextBox_NKWHA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label165)
        Me.GroupBox8.Controls.Add(Me.TextBox_NVARHC2)
        Me.GroupBox8.Controls.Add(Me.Label166)
        Me.GroupBox8.Controls.Add(Me.TextBox_FVARHC2)
        Me.GroupBox8.Controls.Add(Me.Label167)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWHC2)
        Me.GroupBox8.Controls.Add(Me.Label168)
        Me.GroupBox8.Controls.Add(Me.TextBox_NKWHC2)
        Me.GroupBox8.Controls.Add(Me.Label169)
        Me.GroupBox8.Controls.Add(Me.TextBox_NVARHB2)
        Me.GroupBox8.Controls.Add(Me.Label170)
        Me.GroupBox8.Controls.Add(Me.TextBox_FVARHB2)
        Me.GroupBox8.Controls.Add(Me.Label175)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWHB2)
        Me.GroupBox8.Controls.Add(Me.Label176)
        Me.GroupBox8.Controls.Add(Me.TextBox_NKWHB2)
        Me.GroupBox8.Controls.Add(Me.Label177)
        Me.GroupBox8.Controls.Add(Me.TextBox_NVARHA2)
        Me.GroupBox8.Controls.Add(Me.Label178)
        Me.GroupBox8.Controls.Add(Me.TextBox_FVARHA2)
        Me.GroupBox8.Controls.Add(Me.Label179)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWHA2)
        Me.GroupBox8.Controls.Add(Me.Label180)
        Me.GroupBox8.Controls.Add(Me.TextBox_NKWHA2)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox8.Location = New System.Drawing.Point(10, 161)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(802, 139)
        Me.GroupBox8.TabIndex = 43
        Me.GroupBox8.TabStop = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Honeydew
        Me.Label165.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label165.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label165.Location = New System.Drawing.Point(529, 113)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(112, 16)
        Me.Label165.TabIndex = 41
        Me.Label165.Text = "6路反相无功："
        '
        'TextBox_NVARHC2
        '
        Me.TextBox_NVARHC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHC2.Location = New System.Drawing.Point(651, 113)
        Me.TextBox_NVARHC2.Name = "TextBox_NVARHC2"
        Me.TextBox_NVARHC2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHC2.TabIndex = 42
        Me.TextBox_NVARHC2.Text = "0"
        Me.TextBox_NVARHC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Honeydew
        Me.Label166.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label166.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label166.Location = New System.Drawing.Point(529, 82)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(112, 16)
        Me.Label166.TabIndex = 39
        Me.Label166.Text = "6路正向无功："
        '
        'TextBox_FVARHC2
        '
        Me.TextBox_FVARHC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHC2.Location = New System.Drawing.Point(651, 82)
        Me.TextBox_FVARHC2.Name = "TextBox_FVARHC2"
        Me.TextBox_FVARHC2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHC2.TabIndex = 40
        Me.TextBox_FVARHC2.Text = "0"
        Me.TextBox_FVARHC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Honeydew
        Me.Label167.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label167.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label167.Location = New System.Drawing.Point(530, 24)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(112, 16)
        Me.Label167.TabIndex = 35
        Me.Label167.Text = "6路正向有功："
        '
        'TextBox_FKWHC2
        '
        Me.TextBox_FKWHC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHC2.Location = New System.Drawing.Point(651, 23)
        Me.TextBox_FKWHC2.Name = "TextBox_FKWHC2"
        Me.TextBox_FKWHC2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHC2.TabIndex = 36
        Me.TextBox_FKWHC2.Text = "0"
        Me.TextBox_FKWHC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Honeydew
        Me.Label168.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label168.Location = New System.Drawing.Point(529, 53)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(112, 16)
        Me.Label168.TabIndex = 37
        Me.Label168.Text = "6路反向有功："
        '
        'TextBox_NKWHC2
        '
        Me.TextBox_NKWHC2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHC2.Location = New System.Drawing.Point(651, 52)
        Me.TextBox_NKWHC2.Name = "TextBox_NKWHC2"
        Me.TextBox_NKWHC2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHC2.TabIndex = 38
        Me.TextBox_NKWHC2.Text = "0"
        Me.TextBox_NKWHC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Honeydew
        Me.Label169.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label169.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label169.Location = New System.Drawing.Point(265, 110)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(112, 16)
        Me.Label169.TabIndex = 33
        Me.Label169.Text = "5路反相无功："
        '
        'TextBox_NVARHB2
        '
        Me.TextBox_NVARHB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHB2.Location = New System.Drawing.Point(387, 110)
        Me.TextBox_NVARHB2.Name = "TextBox_NVARHB2"
        Me.TextBox_NVARHB2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHB2.TabIndex = 34
        Me.TextBox_NVARHB2.Text = "0"
        Me.TextBox_NVARHB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Honeydew
        Me.Label170.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label170.Location = New System.Drawing.Point(265, 79)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(112, 16)
        Me.Label170.TabIndex = 31
        Me.Label170.Text = "5路正向无功："
        '
        'TextBox_FVARHB2
        '
        Me.TextBox_FVARHB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHB2.Location = New System.Drawing.Point(387, 79)
        Me.TextBox_FVARHB2.Name = "TextBox_FVARHB2"
        Me.TextBox_FVARHB2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHB2.TabIndex = 32
        Me.TextBox_FVARHB2.Text = "0"
        Me.TextBox_FVARHB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Honeydew
        Me.Label175.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label175.Location = New System.Drawing.Point(266, 21)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(112, 16)
        Me.Label175.TabIndex = 2
        Me.Label175.Text = "5路正向有功："
        '
        'TextBox_FKWHB2
        '
        Me.TextBox_FKWHB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHB2.Location = New System.Drawing.Point(387, 20)
        Me.TextBox_FKWHB2.Name = "TextBox_FKWHB2"
        Me.TextBox_FKWHB2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHB2.TabIndex = 28
        Me.TextBox_FKWHB2.Text = "0"
        Me.TextBox_FKWHB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Honeydew
        Me.Label176.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label176.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label176.Location = New System.Drawing.Point(265, 50)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(112, 16)
        Me.Label176.TabIndex = 29
        Me.Label176.Text = "5路反向有功："
        '
        'TextBox_NKWHB2
        '
        Me.TextBox_NKWHB2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHB2.Location = New System.Drawing.Point(387, 49)
        Me.TextBox_NKWHB2.Name = "TextBox_NKWHB2"
        Me.TextBox_NKWHB2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHB2.TabIndex = 30
        Me.TextBox_NKWHB2.Text = "0"
        Me.TextBox_NKWHB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Honeydew
        Me.Label177.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label177.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label177.Location = New System.Drawing.Point(6, 110)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(112, 16)
        Me.Label177.TabIndex = 25
        Me.Label177.Text = "4路反相无功："
        '
        'TextBox_NVARHA2
        '
        Me.TextBox_NVARHA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHA2.Location = New System.Drawing.Point(128, 110)
        Me.TextBox_NVARHA2.Name = "TextBox_NVARHA2"
        Me.TextBox_NVARHA2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHA2.TabIndex = 26
        Me.TextBox_NVARHA2.Text = "0"
        Me.TextBox_NVARHA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Honeydew
        Me.Label178.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label178.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label178.Location = New System.Drawing.Point(6, 79)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(112, 16)
        Me.Label178.TabIndex = 23
        Me.Label178.Text = "4路正向无功："
        '
        'TextBox_FVARHA2
        '
        Me.TextBox_FVARHA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHA2.Location = New System.Drawing.Point(128, 79)
        Me.TextBox_FVARHA2.Name = "TextBox_FVARHA2"
        Me.TextBox_FVARHA2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHA2.TabIndex = 24
        Me.TextBox_FVARHA2.Text = "0"
        Me.TextBox_FVARHA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Honeydew
        Me.Label179.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label179.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label179.Location = New System.Drawing.Point(7, 21)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(112, 16)
        Me.Label179.TabIndex = 7
        Me.Label179.Text = "4路正向有功："
        '
        'TextBox_FKWHA2
        '
        Me.TextBox_FKWHA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHA2.Location = New System.Drawing.Point(128, 20)
        Me.TextBox_FKWHA2.Name = "TextBox_FKWHA2"
        Me.TextBox_FKWHA2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHA2.TabIndex = 8
        Me.TextBox_FKWHA2.Text = "0"
        Me.TextBox_FKWHA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Honeydew
        Me.Label180.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label180.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label180.Location = New System.Drawing.Point(6, 50)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(112, 16)
        Me.Label180.TabIndex = 21
        Me.Label180.Text = "4路反向有功："
        '
        'TextBox_NKWHA2
        '
        Me.TextBox_NKWHA2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHA2.Location = New System.Drawing.Point(128, 49)
        Me.TextBox_NKWHA2.Name = "TextBox_NKWHA2"
        Me.TextBox_NKWHA2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHA2.TabIndex = 22
        Me.TextBox_NKWHA2.Text = "0"
        Me.TextBox_NKWHA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label161)
        Me.GroupBox4.Controls.Add(Me.TextBox_NVARHC1)
        Me.GroupBox4.Controls.Add(Me.Label162)
        Me.GroupBox4.Controls.Add(Me.TextBox_FVARHC1)
        Me.GroupBox4.Controls.Add(Me.Label163)
        Me.GroupBox4.Controls.Add(Me.TextBox_FKWHC1)
        Me.GroupBox4.Controls.Add(Me.Label164)
        Me.GroupBox4.Controls.Add(Me.TextBox_NKWHC1)
        Me.GroupBox4.Controls.Add(Me.Label157)
        Me.GroupBox4.Controls.Add(Me.TextBox_NVARHB1)
        Me.GroupBox4.Controls.Add(Me.Label158)
        Me.GroupBox4.Controls.Add(Me.TextBox_FVARHB1)
        Me.GroupBox4.Controls.Add(Me.Label159)
        Me.GroupBox4.Controls.Add(Me.TextBox_FKWHB1)
        Me.GroupBox4.Controls.Add(Me.Label160)
        Me.GroupBox4.Controls.Add(Me.TextBox_NKWHB1)
        Me.GroupBox4.Controls.Add(Me.Label171)
        Me.GroupBox4.Controls.Add(Me.TextBox_NVARHA1)
        Me.GroupBox4.Controls.Add(Me.Label172)
        Me.GroupBox4.Controls.Add(Me.TextBox_FVARHA1)
        Me.GroupBox4.Controls.Add(Me.Label173)
        Me.GroupBox4.Controls.Add(Me.TextBox_FKWHA1)
        Me.GroupBox4.Controls.Add(Me.Label174)
        Me.GroupBox4.Controls.Add(Me.TextBox_NKWHA1)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.Location = New System.Drawing.Point(10, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(802, 139)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Honeydew
        Me.Label161.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label161.Location = New System.Drawing.Point(529, 113)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(112, 16)
        Me.Label161.TabIndex = 41
        Me.Label161.Text = "3路反相无功："
        '
        'TextBox_NVARHC1
        '
        Me.TextBox_NVARHC1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHC1.Location = New System.Drawing.Point(651, 113)
        Me.TextBox_NVARHC1.Name = "TextBox_NVARHC1"
        Me.TextBox_NVARHC1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHC1.TabIndex = 42
        Me.TextBox_NVARHC1.Text = "0"
        Me.TextBox_NVARHC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Honeydew
        Me.Label162.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label162.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label162.Location = New System.Drawing.Point(529, 82)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(112, 16)
        Me.Label162.TabIndex = 39
        Me.Label162.Text = "3路正向无功："
        '
        'TextBox_FVARHC1
        '
        Me.TextBox_FVARHC1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHC1.Location = New System.Drawing.Point(651, 82)
        Me.TextBox_FVARHC1.Name = "TextBox_FVARHC1"
        Me.TextBox_FVARHC1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHC1.TabIndex = 40
        Me.TextBox_FVARHC1.Text = "0"
        Me.TextBox_FVARHC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Honeydew
        Me.Label163.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label163.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label163.Location = New System.Drawing.Point(530, 24)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(112, 16)
        Me.Label163.TabIndex = 35
        Me.Label163.Text = "3路正向有功："
        '
        'TextBox_FKWHC1
        '
        Me.TextBox_FKWHC1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHC1.Location = New System.Drawing.Point(651, 23)
        Me.TextBox_FKWHC1.Name = "TextBox_FKWHC1"
        Me.TextBox_FKWHC1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHC1.TabIndex = 36
        Me.TextBox_FKWHC1.Text = "0"
        Me.TextBox_FKWHC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Honeydew
        Me.Label164.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label164.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label164.Location = New System.Drawing.Point(529, 53)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(112, 16)
        Me.Label164.TabIndex = 37
        Me.Label164.Text = "3路反向有功："
        '
        'TextBox_NKWHC1
        '
        Me.TextBox_NKWHC1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHC1.Location = New System.Drawing.Point(651, 52)
        Me.TextBox_NKWHC1.Name = "TextBox_NKWHC1"
        Me.TextBox_NKWHC1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHC1.TabIndex = 38
        Me.TextBox_NKWHC1.Text = "0"
        Me.TextBox_NKWHC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Honeydew
        Me.Label157.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label157.Location = New System.Drawing.Point(265, 110)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(112, 16)
        Me.Label157.TabIndex = 33
        Me.Label157.Text = "2路反相无功："
        '
        'TextBox_NVARHB1
        '
        Me.TextBox_NVARHB1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHB1.Location = New System.Drawing.Point(387, 110)
        Me.TextBox_NVARHB1.Name = "TextBox_NVARHB1"
        Me.TextBox_NVARHB1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHB1.TabIndex = 34
        Me.TextBox_NVARHB1.Text = "0"
        Me.TextBox_NVARHB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Honeydew
        Me.Label158.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label158.Location = New System.Drawing.Point(265, 79)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(112, 16)
        Me.Label158.TabIndex = 31
        Me.Label158.Text = "2路正向无功："
        '
        'TextBox_FVARHB1
        '
        Me.TextBox_FVARHB1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHB1.Location = New System.Drawing.Point(387, 79)
        Me.TextBox_FVARHB1.Name = "TextBox_FVARHB1"
        Me.TextBox_FVARHB1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHB1.TabIndex = 32
        Me.TextBox_FVARHB1.Text = "0"
        Me.TextBox_FVARHB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Honeydew
        Me.Label159.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label159.Location = New System.Drawing.Point(266, 21)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(112, 16)
        Me.Label159.TabIndex = 2
        Me.Label159.Text = "2路正向有功："
        '
        'TextBox_FKWHB1
        '
        Me.TextBox_FKWHB1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHB1.Location = New System.Drawing.Point(387, 20)
        Me.TextBox_FKWHB1.Name = "TextBox_FKWHB1"
        Me.TextBox_FKWHB1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHB1.TabIndex = 28
        Me.TextBox_FKWHB1.Text = "0"
        Me.TextBox_FKWHB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Honeydew
        Me.Label160.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label160.Location = New System.Drawing.Point(265, 50)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(112, 16)
        Me.Label160.TabIndex = 29
        Me.Label160.Text = "2路反向有功："
        '
        'TextBox_NKWHB1
        '
        Me.TextBox_NKWHB1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHB1.Location = New System.Drawing.Point(387, 49)
        Me.TextBox_NKWHB1.Name = "TextBox_NKWHB1"
        Me.TextBox_NKWHB1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHB1.TabIndex = 30
        Me.TextBox_NKWHB1.Text = "0"
        Me.TextBox_NKWHB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Honeydew
        Me.Label171.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label171.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label171.Location = New System.Drawing.Point(6, 110)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(112, 16)
        Me.Label171.TabIndex = 25
        Me.Label171.Text = "1路反相无功："
        '
        'TextBox_NVARHA1
        '
        Me.TextBox_NVARHA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NVARHA1.Location = New System.Drawing.Point(128, 110)
        Me.TextBox_NVARHA1.Name = "TextBox_NVARHA1"
        Me.TextBox_NVARHA1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NVARHA1.TabIndex = 26
        Me.TextBox_NVARHA1.Text = "0"
        Me.TextBox_NVARHA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Honeydew
        Me.Label172.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label172.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label172.Location = New System.Drawing.Point(6, 79)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(112, 16)
        Me.Label172.TabIndex = 23
        Me.Label172.Text = "1路正向无功："
        '
        'TextBox_FVARHA1
        '
        Me.TextBox_FVARHA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FVARHA1.Location = New System.Drawing.Point(128, 79)
        Me.TextBox_FVARHA1.Name = "TextBox_FVARHA1"
        Me.TextBox_FVARHA1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FVARHA1.TabIndex = 24
        Me.TextBox_FVARHA1.Text = "0"
        Me.TextBox_FVARHA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Honeydew
        Me.Label173.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label173.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label173.Location = New System.Drawing.Point(7, 21)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(112, 16)
        Me.Label173.TabIndex = 7
        Me.Label173.Text = "1路正向有功："
        '
        'TextBox_FKWHA1
        '
        Me.TextBox_FKWHA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWHA1.Location = New System.Drawing.Point(128, 20)
        Me.TextBox_FKWHA1.Name = "TextBox_FKWHA1"
        Me.TextBox_FKWHA1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_FKWHA1.TabIndex = 8
        Me.TextBox_FKWHA1.Text = "0"
        Me.TextBox_FKWHA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Honeydew
        Me.Label174.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label174.Location = New System.Drawing.Point(6, 50)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(112, 16)
        Me.Label174.TabIndex = 21
        Me.Label174.Text = "1路反向有功："
        '
        'TextBox_NKWHA1
        '
        Me.TextBox_NKWHA1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWHA1.Location = New System.Drawing.Point(128, 49)
        Me.TextBox_NKWHA1.Name = "TextBox_NKWHA1"
        Me.TextBox_NKWHA1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox_NKWHA1.TabIndex = 22
        Me.TextBox_NKWHA1.Text = "0"
        Me.TextBox_NKWHA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage2.Controls.Add(Me.GroupBox_QC)
        Me.TabPage2.Controls.Add(Me.GroupBox_QB)
        Me.TabPage2.Controls.Add(Me.GroupBox_QA)
        Me.TabPage2.Controls.Add(Me.GroupBox_PC)
        Me.TabPage2.Controls.Add(Me.GroupBox_PB)
        Me.TabPage2.Controls.Add(Me.GroupBox_PA)
        Me.TabPage2.Controls.Add(Me.GroupBox_VC)
        Me.TabPage2.Controls.Add(Me.GroupBox_F)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox_PF)
        Me.TabPage2.Controls.Add(Me.GroupBox_S)
        Me.TabPage2.Controls.Add(Me.GroupBox_VB)
        Me.TabPage2.Controls.Add(Me.GroupBox_Q)
        Me.TabPage2.Controls.Add(Me.GroupBox_VA)
        Me.TabPage2.Controls.Add(Me.GroupBox_P)
        Me.TabPage2.Controls.Add(Me.GroupBox_IC)
        Me.TabPage2.Controls.Add(Me.Button_clr_zero)
        Me.TabPage2.Controls.Add(Me.GroupBox_IB)
        Me.TabPage2.Controls.Add(Me.GroupBox_IA)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1225, 615)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "备用"
        '
        'GroupBox_QC
        '
        Me.GroupBox_QC.Controls.Add(Me.TextBox_avgqc)
        Me.GroupBox_QC.Controls.Add(Me.Label58)
        Me.GroupBox_QC.Controls.Add(Me.TextBox_minqc)
        Me.GroupBox_QC.Controls.Add(Me.Label59)
        Me.GroupBox_QC.Controls.Add(Me.TextBox_maxqc)
        Me.GroupBox_QC.Controls.Add(Me.Label60)
        Me.GroupBox_QC.Location = New System.Drawing.Point(732, 148)
        Me.GroupBox_QC.Name = "GroupBox_QC"
        Me.GroupBox_QC.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_QC.TabIndex = 29
        Me.GroupBox_QC.TabStop = False
        Me.GroupBox_QC.Text = "3路无功功率:"
        Me.GroupBox_QC.Visible = False
        '
        'TextBox_avgqc
        '
        Me.TextBox_avgqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgqc.Name = "TextBox_avgqc"
        Me.TextBox_avgqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqc.TabIndex = 13
        Me.TextBox_avgqc.Text = "0"
        Me.TextBox_avgqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Honeydew
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 105)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(63, 14)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "平均值："
        '
        'TextBox_minqc
        '
        Me.TextBox_minqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minqc.Name = "TextBox_minqc"
        Me.TextBox_minqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqc.TabIndex = 11
        Me.TextBox_minqc.Text = "0"
        Me.TextBox_minqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Honeydew
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(6, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(63, 14)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "最小值："
        '
        'TextBox_maxqc
        '
        Me.TextBox_maxqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxqc.Name = "TextBox_maxqc"
        Me.TextBox_maxqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqc.TabIndex = 9
        Me.TextBox_maxqc.Text = "0"
        Me.TextBox_maxqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Honeydew
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(6, 31)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 14)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "最大值："
        '
        'GroupBox_QB
        '
        Me.GroupBox_QB.Controls.Add(Me.GroupBox19)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_avgqb)
        Me.GroupBox_QB.Controls.Add(Me.Label85)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_minqb)
        Me.GroupBox_QB.Controls.Add(Me.Label86)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_maxqb)
        Me.GroupBox_QB.Controls.Add(Me.Label87)
        Me.GroupBox_QB.Location = New System.Drawing.Point(584, 150)
        Me.GroupBox_QB.Name = "GroupBox_QB"
        Me.GroupBox_QB.Size = New System.Drawing.Size(137, 139)
        Me.GroupBox_QB.TabIndex = 28
        Me.GroupBox_QB.TabStop = False
        Me.GroupBox_QB.Text = "2路无功功率:"
        Me.GroupBox_QB.Visible = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox31)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.TextBox32)
        Me.GroupBox19.Controls.Add(Me.Label83)
        Me.GroupBox19.Controls.Add(Me.TextBox33)
        Me.GroupBox19.Controls.Add(Me.Label84)
        Me.GroupBox19.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox19.TabIndex = 14
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "A相电流"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub

End Class
