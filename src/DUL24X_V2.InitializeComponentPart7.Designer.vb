Partial Class DUL24X_V2
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Me.TextBox103.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(100, 176)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(92, 27)
        Me.TextBox103.TabIndex = 32
        Me.TextBox103.Text = "0"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox103.Visible = False
        '
        'Label_F20
        '
        Me.Label_F20.AutoSize = True
        Me.Label_F20.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F20.Location = New System.Drawing.Point(20, 139)
        Me.Label_F20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F20.Name = "Label_F20"
        Me.Label_F20.Size = New System.Drawing.Size(59, 20)
        Me.Label_F20.TabIndex = 29
        Me.Label_F20.Text = "F20："
        Me.Label_F20.Visible = False
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Honeydew
        Me.Label184.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label184.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label184.Location = New System.Drawing.Point(20, 210)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(69, 20)
        Me.Label184.TabIndex = 33
        Me.Label184.Text = "Vc10："
        Me.Label184.Visible = False
        '
        'TextBox_F20
        '
        Me.TextBox_F20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F20.Location = New System.Drawing.Point(100, 139)
        Me.TextBox_F20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F20.Name = "TextBox_F20"
        Me.TextBox_F20.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F20.TabIndex = 30
        Me.TextBox_F20.Text = "0"
        Me.TextBox_F20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F20.Visible = False
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(100, 210)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(92, 27)
        Me.TextBox105.TabIndex = 34
        Me.TextBox105.Text = "0"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox105.Visible = False
        '
        'Label_F15
        '
        Me.Label_F15.AutoSize = True
        Me.Label_F15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F15.Location = New System.Drawing.Point(20, 100)
        Me.Label_F15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F15.Name = "Label_F15"
        Me.Label_F15.Size = New System.Drawing.Size(59, 20)
        Me.Label_F15.TabIndex = 27
        Me.Label_F15.Text = "F15："
        Me.Label_F15.Visible = False
        '
        'TextBox_F15
        '
        Me.TextBox_F15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F15.Location = New System.Drawing.Point(100, 100)
        Me.TextBox_F15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F15.Name = "TextBox_F15"
        Me.TextBox_F15.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F15.TabIndex = 28
        Me.TextBox_F15.Text = "0"
        Me.TextBox_F15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F15.Visible = False
        '
        'Label_F10
        '
        Me.Label_F10.AutoSize = True
        Me.Label_F10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F10.Location = New System.Drawing.Point(20, 65)
        Me.Label_F10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F10.Name = "Label_F10"
        Me.Label_F10.Size = New System.Drawing.Size(59, 20)
        Me.Label_F10.TabIndex = 25
        Me.Label_F10.Text = "F10："
        Me.Label_F10.Visible = False
        '
        'TextBox_F10
        '
        Me.TextBox_F10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F10.Location = New System.Drawing.Point(100, 59)
        Me.TextBox_F10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F10.Name = "TextBox_F10"
        Me.TextBox_F10.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F10.TabIndex = 26
        Me.TextBox_F10.Text = "0"
        Me.TextBox_F10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F10.Visible = False
        '
        'Label_F5
        '
        Me.Label_F5.AutoSize = True
        Me.Label_F5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F5.Location = New System.Drawing.Point(20, 25)
        Me.Label_F5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F5.Name = "Label_F5"
        Me.Label_F5.Size = New System.Drawing.Size(49, 20)
        Me.Label_F5.TabIndex = 23
        Me.Label_F5.Text = "F5："
        Me.Label_F5.Visible = False
        '
        'TextBox_F5
        '
        Me.TextBox_F5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F5.Location = New System.Drawing.Point(100, 25)
        Me.TextBox_F5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F5.Name = "TextBox_F5"
        Me.TextBox_F5.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F5.TabIndex = 24
        Me.TextBox_F5.Text = "0"
        Me.TextBox_F5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F5.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label161)
        Me.GroupBox26.Controls.Add(Me.TextBox94)
        Me.GroupBox26.Controls.Add(Me.Label_F24)
        Me.GroupBox26.Controls.Add(Me.TextBox_F24)
        Me.GroupBox26.Controls.Add(Me.Label_F19)
        Me.GroupBox26.Controls.Add(Me.TextBox_F19)
        Me.GroupBox26.Controls.Add(Me.Label_F14)
        Me.GroupBox26.Controls.Add(Me.TextBox_F14)
        Me.GroupBox26.Controls.Add(Me.Label_F4)
        Me.GroupBox26.Controls.Add(Me.TextBox_F4)
        Me.GroupBox26.Controls.Add(Me.Label_F9)
        Me.GroupBox26.Controls.Add(Me.TextBox_F9)
        Me.GroupBox26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox26.Location = New System.Drawing.Point(669, 4)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox26.Size = New System.Drawing.Size(196, 245)
        Me.GroupBox26.TabIndex = 44
        Me.GroupBox26.TabStop = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Honeydew
        Me.Label161.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label161.Location = New System.Drawing.Point(8, 206)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(69, 20)
        Me.Label161.TabIndex = 29
        Me.Label161.Text = "Vb10："
        Me.Label161.Visible = False
        '
        'TextBox94
        '
        Me.TextBox94.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(88, 206)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(92, 27)
        Me.TextBox94.TabIndex = 30
        Me.TextBox94.Text = "0"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox94.Visible = False
        '
        'Label_F24
        '
        Me.Label_F24.AutoSize = True
        Me.Label_F24.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F24.Location = New System.Drawing.Point(8, 171)
        Me.Label_F24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F24.Name = "Label_F24"
        Me.Label_F24.Size = New System.Drawing.Size(59, 20)
        Me.Label_F24.TabIndex = 27
        Me.Label_F24.Text = "F24："
        Me.Label_F24.Visible = False
        '
        'TextBox_F24
        '
        Me.TextBox_F24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F24.Location = New System.Drawing.Point(88, 172)
        Me.TextBox_F24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F24.Name = "TextBox_F24"
        Me.TextBox_F24.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F24.TabIndex = 28
        Me.TextBox_F24.Text = "0"
        Me.TextBox_F24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F24.Visible = False
        '
        'Label_F19
        '
        Me.Label_F19.AutoSize = True
        Me.Label_F19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F19.Location = New System.Drawing.Point(8, 135)
        Me.Label_F19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F19.Name = "Label_F19"
        Me.Label_F19.Size = New System.Drawing.Size(59, 20)
        Me.Label_F19.TabIndex = 25
        Me.Label_F19.Text = "F19："
        Me.Label_F19.Visible = False
        '
        'TextBox_F19
        '
        Me.TextBox_F19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F19.Location = New System.Drawing.Point(88, 135)
        Me.TextBox_F19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F19.Name = "TextBox_F19"
        Me.TextBox_F19.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F19.TabIndex = 26
        Me.TextBox_F19.Text = "0"
        Me.TextBox_F19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F19.Visible = False
        '
        'Label_F14
        '
        Me.Label_F14.AutoSize = True
        Me.Label_F14.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F14.Location = New System.Drawing.Point(8, 95)
        Me.Label_F14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F14.Name = "Label_F14"
        Me.Label_F14.Size = New System.Drawing.Size(59, 20)
        Me.Label_F14.TabIndex = 23
        Me.Label_F14.Text = "F14："
        Me.Label_F14.Visible = False
        '
        'TextBox_F14
        '
        Me.TextBox_F14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F14.Location = New System.Drawing.Point(88, 96)
        Me.TextBox_F14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F14.Name = "TextBox_F14"
        Me.TextBox_F14.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F14.TabIndex = 24
        Me.TextBox_F14.Text = "0"
        Me.TextBox_F14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F14.Visible = False
        '
        'Label_F4
        '
        Me.Label_F4.AutoSize = True
        Me.Label_F4.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F4.Location = New System.Drawing.Point(7, 21)
        Me.Label_F4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F4.Name = "Label_F4"
        Me.Label_F4.Size = New System.Drawing.Size(39, 20)
        Me.Label_F4.TabIndex = 7
        Me.Label_F4.Text = "F4:"
        '
        'TextBox_F4
        '
        Me.TextBox_F4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F4.Location = New System.Drawing.Point(88, 21)
        Me.TextBox_F4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F4.Name = "TextBox_F4"
        Me.TextBox_F4.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F4.TabIndex = 8
        Me.TextBox_F4.Text = "0"
        Me.TextBox_F4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_F9
        '
        Me.Label_F9.AutoSize = True
        Me.Label_F9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F9.Location = New System.Drawing.Point(8, 55)
        Me.Label_F9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F9.Name = "Label_F9"
        Me.Label_F9.Size = New System.Drawing.Size(49, 20)
        Me.Label_F9.TabIndex = 21
        Me.Label_F9.Text = "F9："
        Me.Label_F9.Visible = False
        '
        'TextBox_F9
        '
        Me.TextBox_F9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F9.Location = New System.Drawing.Point(88, 55)
        Me.TextBox_F9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F9.Name = "TextBox_F9"
        Me.TextBox_F9.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F9.TabIndex = 22
        Me.TextBox_F9.Text = "0"
        Me.TextBox_F9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F9.Visible = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label153)
        Me.GroupBox24.Controls.Add(Me.TextBox88)
        Me.GroupBox24.Controls.Add(Me.Label_F23)
        Me.GroupBox24.Controls.Add(Me.TextBox_F23)
        Me.GroupBox24.Controls.Add(Me.Label_F18)
        Me.GroupBox24.Controls.Add(Me.TextBox_F18)
        Me.GroupBox24.Controls.Add(Me.Label_F13)
        Me.GroupBox24.Controls.Add(Me.TextBox_F13)
        Me.GroupBox24.Controls.Add(Me.Label_F3)
        Me.GroupBox24.Controls.Add(Me.TextBox_F3)
        Me.GroupBox24.Controls.Add(Me.Label_F8)
        Me.GroupBox24.Controls.Add(Me.TextBox_F8)
        Me.GroupBox24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox24.Location = New System.Drawing.Point(448, 4)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox24.Size = New System.Drawing.Size(196, 245)
        Me.GroupBox24.TabIndex = 31
        Me.GroupBox24.TabStop = False
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Honeydew
        Me.Label153.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label153.Location = New System.Drawing.Point(7, 210)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(69, 20)
        Me.Label153.TabIndex = 29
        Me.Label153.Text = "Va10："
        Me.Label153.Visible = False
        '
        'TextBox88
        '
        Me.TextBox88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(88, 210)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(92, 27)
        Me.TextBox88.TabIndex = 30
        Me.TextBox88.Text = "0"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox88.Visible = False
        '
        'Label_F23
        '
        Me.Label_F23.AutoSize = True
        Me.Label_F23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F23.Location = New System.Drawing.Point(8, 176)
        Me.Label_F23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F23.Name = "Label_F23"
        Me.Label_F23.Size = New System.Drawing.Size(59, 20)
        Me.Label_F23.TabIndex = 27
        Me.Label_F23.Text = "F23："
        Me.Label_F23.Visible = False
        '
        'TextBox_F23
        '
        Me.TextBox_F23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F23.Location = New System.Drawing.Point(88, 176)
        Me.TextBox_F23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F23.Name = "TextBox_F23"
        Me.TextBox_F23.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F23.TabIndex = 28
        Me.TextBox_F23.Text = "0"
        Me.TextBox_F23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F23.Visible = False
        '
        'Label_F18
        '
        Me.Label_F18.AutoSize = True
        Me.Label_F18.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F18.Location = New System.Drawing.Point(8, 139)
        Me.Label_F18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F18.Name = "Label_F18"
        Me.Label_F18.Size = New System.Drawing.Size(59, 20)
        Me.Label_F18.TabIndex = 25
        Me.Label_F18.Text = "F18："
        Me.Label_F18.Visible = False
        '
        'TextBox_F18
        '
        Me.TextBox_F18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F18.Location = New System.Drawing.Point(88, 139)
        Me.TextBox_F18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F18.Name = "TextBox_F18"
        Me.TextBox_F18.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F18.TabIndex = 26
        Me.TextBox_F18.Text = "0"
        Me.TextBox_F18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F18.Visible = False
        '
        'Label_F13
        '
        Me.Label_F13.AutoSize = True
        Me.Label_F13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F13.Location = New System.Drawing.Point(8, 100)
        Me.Label_F13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F13.Name = "Label_F13"
        Me.Label_F13.Size = New System.Drawing.Size(59, 20)
        Me.Label_F13.TabIndex = 23
        Me.Label_F13.Text = "F13："
        Me.Label_F13.Visible = False
        '
        'TextBox_F13
        '
        Me.TextBox_F13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F13.Location = New System.Drawing.Point(88, 100)
        Me.TextBox_F13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F13.Name = "TextBox_F13"
        Me.TextBox_F13.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F13.TabIndex = 24
        Me.TextBox_F13.Text = "0"
        Me.TextBox_F13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F13.Visible = False
        '
        'Label_F3
        '
        Me.Label_F3.AutoSize = True
        Me.Label_F3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F3.Location = New System.Drawing.Point(8, 25)
        Me.Label_F3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F3.Name = "Label_F3"
        Me.Label_F3.Size = New System.Drawing.Size(49, 20)
        Me.Label_F3.TabIndex = 7
        Me.Label_F3.Text = "F3："
        '
        'TextBox_F3
        '
        Me.TextBox_F3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F3.Location = New System.Drawing.Point(88, 21)
        Me.TextBox_F3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F3.Name = "TextBox_F3"
        Me.TextBox_F3.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F3.TabIndex = 8
        Me.TextBox_F3.Text = "0"
        Me.TextBox_F3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_F8
        '
        Me.Label_F8.AutoSize = True
        Me.Label_F8.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F8.Location = New System.Drawing.Point(8, 59)
        Me.Label_F8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F8.Name = "Label_F8"
        Me.Label_F8.Size = New System.Drawing.Size(49, 20)
        Me.Label_F8.TabIndex = 21
        Me.Label_F8.Text = "F8："
        Me.Label_F8.Visible = False
        '
        'TextBox_F8
        '
        Me.TextBox_F8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F8.Location = New System.Drawing.Point(88, 59)
        Me.TextBox_F8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F8.Name = "TextBox_F8"
        Me.TextBox_F8.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F8.TabIndex = 22
        Me.TextBox_F8.Text = "0"
        Me.TextBox_F8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F8.Visible = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label147)
        Me.GroupBox22.Controls.Add(Me.TextBox82)
        Me.GroupBox22.Controls.Add(Me.Label_F22)
        Me.GroupBox22.Controls.Add(Me.TextBox_F22)
        Me.GroupBox22.Controls.Add(Me.Label_F17)
        Me.GroupBox22.Controls.Add(Me.TextBox_F17)
        Me.GroupBox22.Controls.Add(Me.Label_F12)
        Me.GroupBox22.Controls.Add(Me.TextBox_F12)
        Me.GroupBox22.Controls.Add(Me.Label_F2)
        Me.GroupBox22.Controls.Add(Me.Label_F7)
        Me.GroupBox22.Controls.Add(Me.TextBox_F2)
        Me.GroupBox22.Controls.Add(Me.TextBox_F7)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox22.Location = New System.Drawing.Point(225, 4)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox22.Size = New System.Drawing.Size(196, 245)
        Me.GroupBox22.TabIndex = 30
        Me.GroupBox22.TabStop = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Honeydew
        Me.Label147.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label147.Location = New System.Drawing.Point(8, 210)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(59, 20)
        Me.Label147.TabIndex = 29
        Me.Label147.Text = "Vc9："
        Me.Label147.Visible = False
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(87, 210)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(92, 27)
        Me.TextBox82.TabIndex = 30
        Me.TextBox82.Text = "0"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox82.Visible = False
        '
        'Label_F22
        '
        Me.Label_F22.AutoSize = True
        Me.Label_F22.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F22.Location = New System.Drawing.Point(8, 176)
        Me.Label_F22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F22.Name = "Label_F22"
        Me.Label_F22.Size = New System.Drawing.Size(59, 20)
        Me.Label_F22.TabIndex = 27
        Me.Label_F22.Text = "F22："
        Me.Label_F22.Visible = False
        '
        'TextBox_F22
        '
        Me.TextBox_F22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F22.Location = New System.Drawing.Point(88, 176)
        Me.TextBox_F22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F22.Name = "TextBox_F22"
        Me.TextBox_F22.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F22.TabIndex = 28
        Me.TextBox_F22.Text = "0"
        Me.TextBox_F22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F22.Visible = False
        '
        'Label_F17
        '
        Me.Label_F17.AutoSize = True
        Me.Label_F17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F17.Location = New System.Drawing.Point(8, 139)
        Me.Label_F17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F17.Name = "Label_F17"
        Me.Label_F17.Size = New System.Drawing.Size(59, 20)
        Me.Label_F17.TabIndex = 25
        Me.Label_F17.Text = "F17："
        Me.Label_F17.Visible = False
        '
        'TextBox_F17
        '
        Me.TextBox_F17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F17.Location = New System.Drawing.Point(87, 139)
        Me.TextBox_F17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F17.Name = "TextBox_F17"
        Me.TextBox_F17.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F17.TabIndex = 26
        Me.TextBox_F17.Text = "0"
        Me.TextBox_F17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F17.Visible = False
        '
        'Label_F12
        '
        Me.Label_F12.AutoSize = True
        Me.Label_F12.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F12.Location = New System.Drawing.Point(8, 99)
        Me.Label_F12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F12.Name = "Label_F12"
        Me.Label_F12.Size = New System.Drawing.Size(59, 20)
        Me.Label_F12.TabIndex = 23
        Me.Label_F12.Text = "F12："
        Me.Label_F12.Visible = False
        '
        'TextBox_F12
        '
        Me.TextBox_F12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F12.Location = New System.Drawing.Point(87, 100)
        Me.TextBox_F12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F12.Name = "TextBox_F12"
        Me.TextBox_F12.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F12.TabIndex = 24
        Me.TextBox_F12.Text = "0"
        Me.TextBox_F12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F12.Visible = False
        '
        'Label_F2
        '
        Me.Label_F2.AutoSize = True
        Me.Label_F2.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F2.Location = New System.Drawing.Point(7, 25)
        Me.Label_F2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F2.Name = "Label_F2"
        Me.Label_F2.Size = New System.Drawing.Size(49, 20)
        Me.Label_F2.TabIndex = 7
        Me.Label_F2.Text = "F2："
        '
        'Label_F7
        '
        Me.Label_F7.AutoSize = True
        Me.Label_F7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F7.Location = New System.Drawing.Point(7, 59)
        Me.Label_F7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_F7.Name = "Label_F7"
        Me.Label_F7.Size = New System.Drawing.Size(39, 20)
        Me.Label_F7.TabIndex = 21
        Me.Label_F7.Text = "F7:"
        Me.Label_F7.Visible = False
        '
        'TextBox_F2
        '
        Me.TextBox_F2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F2.Location = New System.Drawing.Point(87, 25)
        Me.TextBox_F2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F2.Name = "TextBox_F2"
        Me.TextBox_F2.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F2.TabIndex = 24
        Me.TextBox_F2.Text = "0"
        Me.TextBox_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_F7
        '
        Me.TextBox_F7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F7.Location = New System.Drawing.Point(87, 59)
        Me.TextBox_F7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F7.Name = "TextBox_F7"
        Me.TextBox_F7.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_F7.TabIndex = 22
        Me.TextBox_F7.Text = "0"
        Me.TextBox_F7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F7.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label141)
        Me.GroupBox21.Controls.Add(Me.TextBox76)
        Me.GroupBox21.Controls.Add(Me.Label_F21)
        Me.GroupBox21.Controls.Add(Me.TextBox_F21)
        Me.GroupBox21.Controls.Add(Me.Label_F16)
        Me.GroupBox21.Controls.Add(Me.TextBox_F16)
        Me.GroupBox21.Controls.Add(Me.Label_F11)
        Me.GroupBox21.Controls.Add(Me.TextBox_F11)
        Me.GroupBox21.Controls.Add(Me.Label_F1)
        Me.GroupBox21.Controls.Add(Me.TextBox_F1)
        Me.GroupBox21.Controls.Add(Me.Label_F6)
        Me.GroupBox21.Controls.Add(Me.TextBox_F6)
        Me.GroupBox21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox21.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox21.Size = New System.Drawing.Size(203, 245)
        Me.GroupBox21.TabIndex = 29
        Me.GroupBox21.TabStop = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Honeydew
        Me.Label141.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label141.Location = New System.Drawing.Point(8, 210)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(59, 20)
        Me.Label141.TabIndex = 29
        Me.Label141.Text = "Vb9："
        Me.Label141.Visible = False
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(91, 210)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(92, 27)
        Me.TextBox76.TabIndex = 30
        Me.TextBox76.Text = "0"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox76.Visible = False
        '
        'Label_F21
        '
        Me.Label_F21.AutoSize = True
        Me.Label_F21.BackColor = System.Drawing.Color.Honeydew
    End Sub
#End Region
End Class
