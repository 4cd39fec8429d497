Partial Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DUL24X_V3))
        '
        'TextBox_vi10
        '
        Me.TextBox_vi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi10.Location = New System.Drawing.Point(100, 59)
        Me.TextBox_vi10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi10.Name = "TextBox_vi10"
        Me.TextBox_vi10.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi10.TabIndex = 26
        Me.TextBox_vi10.Text = "0"
        Me.TextBox_vi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi10.Visible = False
        '
        'Label_vi5
        '
        Me.Label_vi5.AutoSize = True
        Me.Label_vi5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi5.Location = New System.Drawing.Point(20, 25)
        Me.Label_vi5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi5.Name = "Label_vi5"
        Me.Label_vi5.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi5.TabIndex = 23
        Me.Label_vi5.Text = "Vb2："
        Me.Label_vi5.Visible = False
        '
        'TextBox_vi5
        '
        Me.TextBox_vi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi5.Location = New System.Drawing.Point(100, 25)
        Me.TextBox_vi5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi5.Name = "TextBox_vi5"
        Me.TextBox_vi5.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi5.TabIndex = 24
        Me.TextBox_vi5.Text = "0"
        Me.TextBox_vi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi5.Visible = False
        '
        'GroupBox_C
        '
        Me.GroupBox_C.Controls.Add(Me.Label_vi28)
        Me.GroupBox_C.Controls.Add(Me.TextBox_vi28)
        Me.GroupBox_C.Controls.Add(Me.Label_vi23)
        Me.GroupBox_C.Controls.Add(Me.TextBox_vi23)
        Me.GroupBox_C.Controls.Add(Me.Label_vi18)
        Me.GroupBox_C.Controls.Add(Me.TextBox_vi18)
        Me.GroupBox_C.Controls.Add(Me.Label_vi13)
        Me.GroupBox_C.Controls.Add(Me.TextBox_vi13)
        Me.GroupBox_C.Controls.Add(Me.Label_vi3)
        Me.GroupBox_C.Controls.Add(Me.TextBox_VI3)
        Me.GroupBox_C.Controls.Add(Me.Label_vi8)
        Me.GroupBox_C.Controls.Add(Me.TextBox_Vi8)
        Me.GroupBox_C.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_C.Location = New System.Drawing.Point(423, 4)
        Me.GroupBox_C.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_C.Name = "GroupBox_C"
        Me.GroupBox_C.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_C.Size = New System.Drawing.Size(196, 245)
        Me.GroupBox_C.TabIndex = 30
        Me.GroupBox_C.TabStop = False
        '
        'Label_vi28
        '
        Me.Label_vi28.AutoSize = True
        Me.Label_vi28.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi28.Location = New System.Drawing.Point(7, 210)
        Me.Label_vi28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi28.Name = "Label_vi28"
        Me.Label_vi28.Size = New System.Drawing.Size(69, 20)
        Me.Label_vi28.TabIndex = 29
        Me.Label_vi28.Text = "Va10："
        Me.Label_vi28.Visible = False
        '
        'TextBox_vi28
        '
        Me.TextBox_vi28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi28.Location = New System.Drawing.Point(88, 210)
        Me.TextBox_vi28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi28.Name = "TextBox_vi28"
        Me.TextBox_vi28.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi28.TabIndex = 30
        Me.TextBox_vi28.Text = "0"
        Me.TextBox_vi28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi28.Visible = False
        '
        'Label_vi23
        '
        Me.Label_vi23.AutoSize = True
        Me.Label_vi23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi23.Location = New System.Drawing.Point(8, 176)
        Me.Label_vi23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi23.Name = "Label_vi23"
        Me.Label_vi23.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi23.TabIndex = 27
        Me.Label_vi23.Text = "Vb8："
        Me.Label_vi23.Visible = False
        '
        'TextBox_vi23
        '
        Me.TextBox_vi23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi23.Location = New System.Drawing.Point(88, 176)
        Me.TextBox_vi23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi23.Name = "TextBox_vi23"
        Me.TextBox_vi23.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi23.TabIndex = 28
        Me.TextBox_vi23.Text = "0"
        Me.TextBox_vi23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi23.Visible = False
        '
        'Label_vi18
        '
        Me.Label_vi18.AutoSize = True
        Me.Label_vi18.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi18.Location = New System.Drawing.Point(8, 139)
        Me.Label_vi18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi18.Name = "Label_vi18"
        Me.Label_vi18.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi18.TabIndex = 25
        Me.Label_vi18.Text = "Vc6："
        Me.Label_vi18.Visible = False
        '
        'TextBox_vi18
        '
        Me.TextBox_vi18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi18.Location = New System.Drawing.Point(88, 139)
        Me.TextBox_vi18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi18.Name = "TextBox_vi18"
        Me.TextBox_vi18.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi18.TabIndex = 26
        Me.TextBox_vi18.Text = "0"
        Me.TextBox_vi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi18.Visible = False
        '
        'Label_vi13
        '
        Me.Label_vi13.AutoSize = True
        Me.Label_vi13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi13.Location = New System.Drawing.Point(8, 100)
        Me.Label_vi13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi13.Name = "Label_vi13"
        Me.Label_vi13.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi13.TabIndex = 23
        Me.Label_vi13.Text = "Va5："
        Me.Label_vi13.Visible = False
        '
        'TextBox_vi13
        '
        Me.TextBox_vi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi13.Location = New System.Drawing.Point(88, 100)
        Me.TextBox_vi13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi13.Name = "TextBox_vi13"
        Me.TextBox_vi13.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi13.TabIndex = 24
        Me.TextBox_vi13.Text = "0"
        Me.TextBox_vi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi13.Visible = False
        '
        'Label_vi3
        '
        Me.Label_vi3.AutoSize = True
        Me.Label_vi3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi3.Location = New System.Drawing.Point(8, 25)
        Me.Label_vi3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi3.Name = "Label_vi3"
        Me.Label_vi3.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi3.TabIndex = 7
        Me.Label_vi3.Text = "Vc1："
        '
        'TextBox_VI3
        '
        Me.TextBox_VI3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VI3.Location = New System.Drawing.Point(88, 21)
        Me.TextBox_VI3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_VI3.Name = "TextBox_VI3"
        Me.TextBox_VI3.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_VI3.TabIndex = 8
        Me.TextBox_VI3.Text = "0"
        Me.TextBox_VI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_vi8
        '
        Me.Label_vi8.AutoSize = True
        Me.Label_vi8.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi8.Location = New System.Drawing.Point(8, 59)
        Me.Label_vi8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi8.Name = "Label_vi8"
        Me.Label_vi8.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi8.TabIndex = 21
        Me.Label_vi8.Text = "Vb3："
        Me.Label_vi8.Visible = False
        '
        'TextBox_Vi8
        '
        Me.TextBox_Vi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Vi8.Location = New System.Drawing.Point(88, 59)
        Me.TextBox_Vi8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Vi8.Name = "TextBox_Vi8"
        Me.TextBox_Vi8.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_Vi8.TabIndex = 22
        Me.TextBox_Vi8.Text = "0"
        Me.TextBox_Vi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Vi8.Visible = False
        '
        'GroupBox_B
        '
        Me.GroupBox_B.Controls.Add(Me.Label_vi27)
        Me.GroupBox_B.Controls.Add(Me.TextBox_vi27)
        Me.GroupBox_B.Controls.Add(Me.Label_vi22)
        Me.GroupBox_B.Controls.Add(Me.TextBox_vi22)
        Me.GroupBox_B.Controls.Add(Me.Label_vi17)
        Me.GroupBox_B.Controls.Add(Me.TextBox_vi17)
        Me.GroupBox_B.Controls.Add(Me.Label_vi12)
        Me.GroupBox_B.Controls.Add(Me.TextBox_vi12)
        Me.GroupBox_B.Controls.Add(Me.Label_vi2)
        Me.GroupBox_B.Controls.Add(Me.Label_vi7)
        Me.GroupBox_B.Controls.Add(Me.TextBox_VI2)
        Me.GroupBox_B.Controls.Add(Me.TextBox_Vi7)
        Me.GroupBox_B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_B.Location = New System.Drawing.Point(220, 4)
        Me.GroupBox_B.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_B.Size = New System.Drawing.Size(196, 245)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        '
        'Label_vi27
        '
        Me.Label_vi27.AutoSize = True
        Me.Label_vi27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi27.Location = New System.Drawing.Point(8, 210)
        Me.Label_vi27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi27.Name = "Label_vi27"
        Me.Label_vi27.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi27.TabIndex = 29
        Me.Label_vi27.Text = "Vc9："
        Me.Label_vi27.Visible = False
        '
        'TextBox_vi27
        '
        Me.TextBox_vi27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi27.Location = New System.Drawing.Point(87, 210)
        Me.TextBox_vi27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi27.Name = "TextBox_vi27"
        Me.TextBox_vi27.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi27.TabIndex = 30
        Me.TextBox_vi27.Text = "0"
        Me.TextBox_vi27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi27.Visible = False
        '
        'Label_vi22
        '
        Me.Label_vi22.AutoSize = True
        Me.Label_vi22.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi22.Location = New System.Drawing.Point(8, 176)
        Me.Label_vi22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi22.Name = "Label_vi22"
        Me.Label_vi22.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi22.TabIndex = 27
        Me.Label_vi22.Text = "Va8："
        Me.Label_vi22.Visible = False
        '
        'TextBox_vi22
        '
        Me.TextBox_vi22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi22.Location = New System.Drawing.Point(88, 176)
        Me.TextBox_vi22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi22.Name = "TextBox_vi22"
        Me.TextBox_vi22.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi22.TabIndex = 28
        Me.TextBox_vi22.Text = "0"
        Me.TextBox_vi22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi22.Visible = False
        '
        'Label_vi17
        '
        Me.Label_vi17.AutoSize = True
        Me.Label_vi17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi17.Location = New System.Drawing.Point(8, 139)
        Me.Label_vi17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi17.Name = "Label_vi17"
        Me.Label_vi17.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi17.TabIndex = 25
        Me.Label_vi17.Text = "Vb6："
        Me.Label_vi17.Visible = False
        '
        'TextBox_vi17
        '
        Me.TextBox_vi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi17.Location = New System.Drawing.Point(87, 139)
        Me.TextBox_vi17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi17.Name = "TextBox_vi17"
        Me.TextBox_vi17.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi17.TabIndex = 26
        Me.TextBox_vi17.Text = "0"
        Me.TextBox_vi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi17.Visible = False
        '
        'Label_vi12
        '
        Me.Label_vi12.AutoSize = True
        Me.Label_vi12.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi12.Location = New System.Drawing.Point(8, 99)
        Me.Label_vi12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi12.Name = "Label_vi12"
        Me.Label_vi12.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi12.TabIndex = 23
        Me.Label_vi12.Text = "Vc4："
        Me.Label_vi12.Visible = False
        '
        'TextBox_vi12
        '
        Me.TextBox_vi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi12.Location = New System.Drawing.Point(87, 100)
        Me.TextBox_vi12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi12.Name = "TextBox_vi12"
        Me.TextBox_vi12.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi12.TabIndex = 24
        Me.TextBox_vi12.Text = "0"
        Me.TextBox_vi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi12.Visible = False
        '
        'Label_vi2
        '
        Me.Label_vi2.AutoSize = True
        Me.Label_vi2.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi2.Location = New System.Drawing.Point(7, 25)
        Me.Label_vi2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi2.Name = "Label_vi2"
        Me.Label_vi2.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi2.TabIndex = 7
        Me.Label_vi2.Text = "Vb1："
        '
        'Label_vi7
        '
        Me.Label_vi7.AutoSize = True
        Me.Label_vi7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi7.Location = New System.Drawing.Point(7, 59)
        Me.Label_vi7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi7.Name = "Label_vi7"
        Me.Label_vi7.Size = New System.Drawing.Size(49, 20)
        Me.Label_vi7.TabIndex = 21
        Me.Label_vi7.Text = "Va3:"
        Me.Label_vi7.Visible = False
        '
        'TextBox_VI2
        '
        Me.TextBox_VI2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VI2.Location = New System.Drawing.Point(87, 25)
        Me.TextBox_VI2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_VI2.Name = "TextBox_VI2"
        Me.TextBox_VI2.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_VI2.TabIndex = 24
        Me.TextBox_VI2.Text = "0"
        Me.TextBox_VI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Vi7
        '
        Me.TextBox_Vi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Vi7.Location = New System.Drawing.Point(87, 59)
        Me.TextBox_Vi7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Vi7.Name = "TextBox_Vi7"
        Me.TextBox_Vi7.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_Vi7.TabIndex = 22
        Me.TextBox_Vi7.Text = "0"
        Me.TextBox_Vi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Vi7.Visible = False
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.Label_vi26)
        Me.GroupBox_A.Controls.Add(Me.TextBox_vi26)
        Me.GroupBox_A.Controls.Add(Me.Label_vi21)
        Me.GroupBox_A.Controls.Add(Me.TextBox_vi21)
        Me.GroupBox_A.Controls.Add(Me.Label_vi16)
        Me.GroupBox_A.Controls.Add(Me.TextBox_vi16)
        Me.GroupBox_A.Controls.Add(Me.Label_vi11)
        Me.GroupBox_A.Controls.Add(Me.TextBox_vi11)
        Me.GroupBox_A.Controls.Add(Me.Label_vi1)
        Me.GroupBox_A.Controls.Add(Me.TextBox_VI1)
        Me.GroupBox_A.Controls.Add(Me.Label_vi6)
        Me.GroupBox_A.Controls.Add(Me.TextBox_Vi6)
        Me.GroupBox_A.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_A.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox_A.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_A.Size = New System.Drawing.Size(203, 245)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        '
        'Label_vi26
        '
        Me.Label_vi26.AutoSize = True
        Me.Label_vi26.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi26.Location = New System.Drawing.Point(8, 210)
        Me.Label_vi26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi26.Name = "Label_vi26"
        Me.Label_vi26.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi26.TabIndex = 29
        Me.Label_vi26.Text = "Vb9："
        Me.Label_vi26.Visible = False
        '
        'TextBox_vi26
        '
        Me.TextBox_vi26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi26.Location = New System.Drawing.Point(91, 210)
        Me.TextBox_vi26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi26.Name = "TextBox_vi26"
        Me.TextBox_vi26.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi26.TabIndex = 30
        Me.TextBox_vi26.Text = "0"
        Me.TextBox_vi26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi26.Visible = False
        '
        'Label_vi21
        '
        Me.Label_vi21.AutoSize = True
        Me.Label_vi21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi21.Location = New System.Drawing.Point(8, 176)
        Me.Label_vi21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi21.Name = "Label_vi21"
        Me.Label_vi21.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi21.TabIndex = 27
        Me.Label_vi21.Text = "Vc7："
        Me.Label_vi21.Visible = False
        '
        'TextBox_vi21
        '
        Me.TextBox_vi21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi21.Location = New System.Drawing.Point(91, 176)
        Me.TextBox_vi21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi21.Name = "TextBox_vi21"
        Me.TextBox_vi21.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi21.TabIndex = 28
        Me.TextBox_vi21.Text = "0"
        Me.TextBox_vi21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi21.Visible = False
        '
        'Label_vi16
        '
        Me.Label_vi16.AutoSize = True
        Me.Label_vi16.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi16.Location = New System.Drawing.Point(8, 139)
        Me.Label_vi16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi16.MaximumSize = New System.Drawing.Size(0, 84)
        Me.Label_vi16.Name = "Label_vi16"
        Me.Label_vi16.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi16.TabIndex = 25
        Me.Label_vi16.Text = "Va6："
        Me.Label_vi16.Visible = False
        '
        'TextBox_vi16
        '
        Me.TextBox_vi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi16.Location = New System.Drawing.Point(91, 139)
        Me.TextBox_vi16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi16.Name = "TextBox_vi16"
        Me.TextBox_vi16.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi16.TabIndex = 26
        Me.TextBox_vi16.Text = "0"
        Me.TextBox_vi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi16.Visible = False
        '
        'Label_vi11
        '
        Me.Label_vi11.AutoSize = True
        Me.Label_vi11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi11.Location = New System.Drawing.Point(8, 99)
        Me.Label_vi11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi11.Name = "Label_vi11"
        Me.Label_vi11.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi11.TabIndex = 23
        Me.Label_vi11.Text = "Vb4："
        Me.Label_vi11.Visible = False
        '
        'TextBox_vi11
        '
        Me.TextBox_vi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi11.Location = New System.Drawing.Point(91, 100)
        Me.TextBox_vi11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vi11.Name = "TextBox_vi11"
        Me.TextBox_vi11.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vi11.TabIndex = 24
        Me.TextBox_vi11.Text = "0"
        Me.TextBox_vi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi11.Visible = False
        '
        'Label_vi1
        '
        Me.Label_vi1.AutoSize = True
        Me.Label_vi1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi1.Location = New System.Drawing.Point(8, 25)
        Me.Label_vi1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi1.Name = "Label_vi1"
        Me.Label_vi1.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi1.TabIndex = 7
        Me.Label_vi1.Text = "Va1："
        '
        'TextBox_VI1
        '
        Me.TextBox_VI1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VI1.Location = New System.Drawing.Point(91, 25)
        Me.TextBox_VI1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_VI1.Name = "TextBox_VI1"
        Me.TextBox_VI1.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_VI1.TabIndex = 8
        Me.TextBox_VI1.Text = "0"
        Me.TextBox_VI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_vi6
        '
        Me.Label_vi6.AutoSize = True
        Me.Label_vi6.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi6.Location = New System.Drawing.Point(8, 59)
        Me.Label_vi6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_vi6.Name = "Label_vi6"
        Me.Label_vi6.Size = New System.Drawing.Size(59, 20)
        Me.Label_vi6.TabIndex = 21
        Me.Label_vi6.Text = "Vc2："
        '
        'TextBox_Vi6
        '
        Me.TextBox_Vi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Vi6.Location = New System.Drawing.Point(91, 59)
        Me.TextBox_Vi6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Vi6.Name = "TextBox_Vi6"
        Me.TextBox_Vi6.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_Vi6.TabIndex = 22
        Me.TextBox_Vi6.Text = "0"
        Me.TextBox_Vi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(712, 266)
        Me.GroupBox_display.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_display.Name = "GroupBox_display"
        Me.GroupBox_display.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_display.Size = New System.Drawing.Size(111, 76)
        Me.GroupBox_display.TabIndex = 27
        Me.GroupBox_display.TabStop = False
        Me.GroupBox_display.Text = "显示"
        '
        'RadioButton_dt
        '
        Me.RadioButton_dt.AutoSize = True
        Me.RadioButton_dt.Checked = True
        Me.RadioButton_dt.Location = New System.Drawing.Point(21, 49)
        Me.RadioButton_dt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_dt.Name = "RadioButton_dt"
        Me.RadioButton_dt.Size = New System.Drawing.Size(70, 24)
        Me.RadioButton_dt.TabIndex = 23
        Me.RadioButton_dt.TabStop = True
        Me.RadioButton_dt.Text = "动态"
        Me.RadioButton_dt.UseVisualStyleBackColor = True
        '
        'RadioButton_jt
        '
        Me.RadioButton_jt.AutoSize = True
        Me.RadioButton_jt.Location = New System.Drawing.Point(21, 20)
        Me.RadioButton_jt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_jt.Name = "RadioButton_jt"
        Me.RadioButton_jt.Size = New System.Drawing.Size(70, 24)
        Me.RadioButton_jt.TabIndex = 22
        Me.RadioButton_jt.Text = "静态"
        Me.RadioButton_jt.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(651, 460)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(141, 30)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(831, 266)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(168, 76)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "发送周期："
        Me.GroupBox2.Visible = False
        '
        'CheckBox_sendtime
        '
        Me.CheckBox_sendtime.AutoSize = True
        Me.CheckBox_sendtime.Location = New System.Drawing.Point(15, 41)
        Me.CheckBox_sendtime.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox_sendtime.Name = "CheckBox_sendtime"
        Me.CheckBox_sendtime.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_sendtime.TabIndex = 28
        Me.CheckBox_sendtime.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(128, 40)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 20)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(43, 31)
        Me.TextBox_sendtime.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(71, 30)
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
        Me.Label4.Location = New System.Drawing.Point(8, 268)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 20)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "量程："
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(489, 462)
        Me.Button_init.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(141, 29)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.Color.Honeydew
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(511, 391)
        Me.Button_hand_cal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(115, 29)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        '
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.Color.Honeydew
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(159, 389)
        Me.Button_max.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(140, 29)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(8, 390)
        Me.Button_zero.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(115, 29)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点"
        Me.Button_zero.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Honeydew
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(21, 316)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(171, 31)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_show)
        Me.TabControl1.Controls.Add(Me.TabPage_maxmin)
        Me.TabControl1.Controls.Add(Me.TabPage_com)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-3, -5)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1588, 735)
        Me.TabControl1.TabIndex = 21
        '
        'Button_range_i_zero
        '
        Me.Button_range_i_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_range_i_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_range_i_zero.Location = New System.Drawing.Point(666, 498)
        Me.Button_range_i_zero.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_range_i_zero.Name = "Button_range_i_zero"
        Me.Button_range_i_zero.Size = New System.Drawing.Size(155, 29)
        Me.Button_range_i_zero.TabIndex = 58
        Me.Button_range_i_zero.Text = "电流量程零点"
        Me.Button_range_i_zero.UseVisualStyleBackColor = False
        '
        'Button_range_v_zero
        '
        Me.Button_range_v_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_range_v_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_range_v_zero.Location = New System.Drawing.Point(489, 498)
        Me.Button_range_v_zero.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_range_v_zero.Name = "Button_range_v_zero"
        Me.Button_range_v_zero.Size = New System.Drawing.Size(155, 29)
        Me.Button_range_v_zero.TabIndex = 57
        Me.Button_range_v_zero.Text = "电压量程零点"
        Me.Button_range_v_zero.UseVisualStyleBackColor = False
        '
        'DUL24X_V3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1583, 762)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "DUL24X_V3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "多路变送器"
        Me.TabPage_com.ResumeLayout(False)
        Me.TabPage_com.PerformLayout()
        Me.TabPage_maxmin.ResumeLayout(False)
        Me.TabPage_maxmin.PerformLayout()
        Me.GroupBox_VI24.ResumeLayout(False)
        Me.GroupBox_VI24.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox_VI23.ResumeLayout(False)
        Me.GroupBox_VI23.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox_VI22.ResumeLayout(False)
        Me.GroupBox_VI22.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox_VI21.ResumeLayout(False)
        Me.GroupBox_VI21.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox_VI20.ResumeLayout(False)
        Me.GroupBox_VI20.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox_VI19.ResumeLayout(False)
        Me.GroupBox_VI19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox_VI18.ResumeLayout(False)
        Me.GroupBox_VI18.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox_VI12.ResumeLayout(False)
        Me.GroupBox_VI12.PerformLayout()
        Me.GroupBox_VI11.ResumeLayout(False)
        Me.GroupBox_VI11.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox_VI10.ResumeLayout(False)
        Me.GroupBox_VI10.PerformLayout()
        Me.GroupBox_VI9.ResumeLayout(False)
        Me.GroupBox_VI9.PerformLayout()
        Me.GroupBox_VI8.ResumeLayout(False)
        Me.GroupBox_VI8.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox_VI7.ResumeLayout(False)
        Me.GroupBox_VI7.PerformLayout()
        Me.GroupBox_VI6.ResumeLayout(False)
        Me.GroupBox_VI6.PerformLayout()
        Me.GroupBox_VI17.ResumeLayout(False)
        Me.GroupBox_VI17.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_VI16.ResumeLayout(False)
        Me.GroupBox_VI16.PerformLayout()
        Me.GroupBox_VI15.ResumeLayout(False)
        Me.GroupBox_VI15.PerformLayout()
        Me.GroupBox_VI5.ResumeLayout(False)
        Me.GroupBox_VI5.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox_VI14.ResumeLayout(False)
        Me.GroupBox_VI14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox_VI4.ResumeLayout(False)
        Me.GroupBox_VI4.PerformLayout()
        Me.GroupBox_VI13.ResumeLayout(False)
        Me.GroupBox_VI13.PerformLayout()
        Me.GroupBox_VI3.ResumeLayout(False)
        Me.GroupBox_VI3.PerformLayout()
        Me.GroupBox_VI2.ResumeLayout(False)
        Me.GroupBox_VI2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_VI1.ResumeLayout(False)
        Me.GroupBox_VI1.PerformLayout()
        Me.TabPage_show.ResumeLayout(False)
        Me.TabPage_show.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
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
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
