Partial Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DULT24X_V1))
        Me.Label_vi20.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi20.TabIndex = 29
        Me.Label_vi20.Text = "20："
        Me.Label_vi20.Visible = False
        '
        'Label_vi30
        '
        Me.Label_vi30.AutoSize = True
        Me.Label_vi30.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi30.Location = New System.Drawing.Point(6, 167)
        Me.Label_vi30.Name = "Label_vi30"
        Me.Label_vi30.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi30.TabIndex = 33
        Me.Label_vi30.Text = "30："
        Me.Label_vi30.Visible = False
        '
        'TextBox_vi20
        '
        Me.TextBox_vi20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi20.Location = New System.Drawing.Point(53, 110)
        Me.TextBox_vi20.Name = "TextBox_vi20"
        Me.TextBox_vi20.Size = New System.Drawing.Size(83, 23)
        Me.TextBox_vi20.TabIndex = 30
        Me.TextBox_vi20.Text = "0"
        Me.TextBox_vi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi20.Visible = False
        '
        'TextBox_vi30
        '
        Me.TextBox_vi30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi30.Location = New System.Drawing.Point(54, 167)
        Me.TextBox_vi30.Name = "TextBox_vi30"
        Me.TextBox_vi30.Size = New System.Drawing.Size(84, 23)
        Me.TextBox_vi30.TabIndex = 34
        Me.TextBox_vi30.Text = "0"
        Me.TextBox_vi30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi30.Visible = False
        '
        'Label_vi15
        '
        Me.Label_vi15.AutoSize = True
        Me.Label_vi15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi15.Location = New System.Drawing.Point(6, 79)
        Me.Label_vi15.Name = "Label_vi15"
        Me.Label_vi15.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi15.TabIndex = 27
        Me.Label_vi15.Text = "15："
        Me.Label_vi15.Visible = False
        '
        'TextBox_vi15
        '
        Me.TextBox_vi15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi15.Location = New System.Drawing.Point(53, 79)
        Me.TextBox_vi15.Name = "TextBox_vi15"
        Me.TextBox_vi15.Size = New System.Drawing.Size(83, 23)
        Me.TextBox_vi15.TabIndex = 28
        Me.TextBox_vi15.Text = "0"
        Me.TextBox_vi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi15.Visible = False
        '
        'Label_vi10
        '
        Me.Label_vi10.AutoSize = True
        Me.Label_vi10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi10.Location = New System.Drawing.Point(6, 51)
        Me.Label_vi10.Name = "Label_vi10"
        Me.Label_vi10.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi10.TabIndex = 25
        Me.Label_vi10.Text = "10："
        Me.Label_vi10.Visible = False
        '
        'TextBox_vi10
        '
        Me.TextBox_vi10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi10.Location = New System.Drawing.Point(53, 46)
        Me.TextBox_vi10.Name = "TextBox_vi10"
        Me.TextBox_vi10.Size = New System.Drawing.Size(83, 23)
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
        Me.Label_vi5.Location = New System.Drawing.Point(6, 19)
        Me.Label_vi5.Name = "Label_vi5"
        Me.Label_vi5.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi5.TabIndex = 23
        Me.Label_vi5.Text = "5："
        Me.Label_vi5.Visible = False
        '
        'TextBox_vi5
        '
        Me.TextBox_vi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi5.Location = New System.Drawing.Point(53, 17)
        Me.TextBox_vi5.Name = "TextBox_vi5"
        Me.TextBox_vi5.Size = New System.Drawing.Size(83, 23)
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
        Me.GroupBox_C.Location = New System.Drawing.Point(338, 1)
        Me.GroupBox_C.Name = "GroupBox_C"
        Me.GroupBox_C.Size = New System.Drawing.Size(147, 196)
        Me.GroupBox_C.TabIndex = 30
        Me.GroupBox_C.TabStop = False
        '
        'Label_vi28
        '
        Me.Label_vi28.AutoSize = True
        Me.Label_vi28.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi28.Location = New System.Drawing.Point(5, 168)
        Me.Label_vi28.Name = "Label_vi28"
        Me.Label_vi28.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi28.TabIndex = 29
        Me.Label_vi28.Text = "28："
        Me.Label_vi28.Visible = False
        '
        'TextBox_vi28
        '
        Me.TextBox_vi28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi28.Location = New System.Drawing.Point(52, 168)
        Me.TextBox_vi28.Name = "TextBox_vi28"
        Me.TextBox_vi28.Size = New System.Drawing.Size(84, 23)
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
        Me.Label_vi23.Location = New System.Drawing.Point(6, 141)
        Me.Label_vi23.Name = "Label_vi23"
        Me.Label_vi23.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi23.TabIndex = 27
        Me.Label_vi23.Text = "23："
        Me.Label_vi23.Visible = False
        '
        'TextBox_vi23
        '
        Me.TextBox_vi23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi23.Location = New System.Drawing.Point(52, 141)
        Me.TextBox_vi23.Name = "TextBox_vi23"
        Me.TextBox_vi23.Size = New System.Drawing.Size(84, 23)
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
        Me.Label_vi18.Location = New System.Drawing.Point(6, 111)
        Me.Label_vi18.Name = "Label_vi18"
        Me.Label_vi18.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi18.TabIndex = 25
        Me.Label_vi18.Text = "18："
        Me.Label_vi18.Visible = False
        '
        'TextBox_vi18
        '
        Me.TextBox_vi18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi18.Location = New System.Drawing.Point(52, 111)
        Me.TextBox_vi18.Name = "TextBox_vi18"
        Me.TextBox_vi18.Size = New System.Drawing.Size(84, 23)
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
        Me.Label_vi13.Location = New System.Drawing.Point(6, 80)
        Me.Label_vi13.Name = "Label_vi13"
        Me.Label_vi13.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi13.TabIndex = 23
        Me.Label_vi13.Text = "13："
        Me.Label_vi13.Visible = False
        '
        'TextBox_vi13
        '
        Me.TextBox_vi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi13.Location = New System.Drawing.Point(52, 80)
        Me.TextBox_vi13.Name = "TextBox_vi13"
        Me.TextBox_vi13.Size = New System.Drawing.Size(84, 23)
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
        Me.Label_vi3.Location = New System.Drawing.Point(6, 20)
        Me.Label_vi3.Name = "Label_vi3"
        Me.Label_vi3.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi3.TabIndex = 7
        Me.Label_vi3.Text = "3："
        '
        'TextBox_VI3
        '
        Me.TextBox_VI3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VI3.Location = New System.Drawing.Point(52, 17)
        Me.TextBox_VI3.Name = "TextBox_VI3"
        Me.TextBox_VI3.Size = New System.Drawing.Size(84, 23)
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
        Me.Label_vi8.Location = New System.Drawing.Point(6, 47)
        Me.Label_vi8.Name = "Label_vi8"
        Me.Label_vi8.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi8.TabIndex = 21
        Me.Label_vi8.Text = "8："
        Me.Label_vi8.Visible = False
        '
        'TextBox_Vi8
        '
        Me.TextBox_Vi8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Vi8.Location = New System.Drawing.Point(52, 47)
        Me.TextBox_Vi8.Name = "TextBox_Vi8"
        Me.TextBox_Vi8.Size = New System.Drawing.Size(84, 23)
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
        Me.GroupBox_B.Location = New System.Drawing.Point(177, 2)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Size = New System.Drawing.Size(147, 196)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        '
        'Label_vi27
        '
        Me.Label_vi27.AutoSize = True
        Me.Label_vi27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi27.Location = New System.Drawing.Point(6, 168)
        Me.Label_vi27.Name = "Label_vi27"
        Me.Label_vi27.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi27.TabIndex = 29
        Me.Label_vi27.Text = "27："
        Me.Label_vi27.Visible = False
        '
        'TextBox_vi27
        '
        Me.TextBox_vi27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi27.Location = New System.Drawing.Point(47, 168)
        Me.TextBox_vi27.Name = "TextBox_vi27"
        Me.TextBox_vi27.Size = New System.Drawing.Size(88, 23)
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
        Me.Label_vi22.Location = New System.Drawing.Point(6, 141)
        Me.Label_vi22.Name = "Label_vi22"
        Me.Label_vi22.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi22.TabIndex = 27
        Me.Label_vi22.Text = "22："
        Me.Label_vi22.Visible = False
        '
        'TextBox_vi22
        '
        Me.TextBox_vi22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi22.Location = New System.Drawing.Point(46, 141)
        Me.TextBox_vi22.Name = "TextBox_vi22"
        Me.TextBox_vi22.Size = New System.Drawing.Size(90, 23)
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
        Me.Label_vi17.Location = New System.Drawing.Point(6, 111)
        Me.Label_vi17.Name = "Label_vi17"
        Me.Label_vi17.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi17.TabIndex = 25
        Me.Label_vi17.Text = "17："
        Me.Label_vi17.Visible = False
        '
        'TextBox_vi17
        '
        Me.TextBox_vi17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi17.Location = New System.Drawing.Point(46, 111)
        Me.TextBox_vi17.Name = "TextBox_vi17"
        Me.TextBox_vi17.Size = New System.Drawing.Size(92, 23)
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
        Me.Label_vi12.Location = New System.Drawing.Point(6, 79)
        Me.Label_vi12.Name = "Label_vi12"
        Me.Label_vi12.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi12.TabIndex = 23
        Me.Label_vi12.Text = "12："
        Me.Label_vi12.Visible = False
        '
        'TextBox_vi12
        '
        Me.TextBox_vi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi12.Location = New System.Drawing.Point(46, 80)
        Me.TextBox_vi12.Name = "TextBox_vi12"
        Me.TextBox_vi12.Size = New System.Drawing.Size(92, 23)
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
        Me.Label_vi2.Location = New System.Drawing.Point(6, 20)
        Me.Label_vi2.Name = "Label_vi2"
        Me.Label_vi2.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi2.TabIndex = 7
        Me.Label_vi2.Text = "2："
        '
        'Label_vi7
        '
        Me.Label_vi7.AutoSize = True
        Me.Label_vi7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi7.Location = New System.Drawing.Point(5, 47)
        Me.Label_vi7.Name = "Label_vi7"
        Me.Label_vi7.Size = New System.Drawing.Size(24, 16)
        Me.Label_vi7.TabIndex = 21
        Me.Label_vi7.Text = "7:"
        Me.Label_vi7.Visible = False
        '
        'TextBox_VI2
        '
        Me.TextBox_VI2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VI2.Location = New System.Drawing.Point(47, 18)
        Me.TextBox_VI2.Name = "TextBox_VI2"
        Me.TextBox_VI2.Size = New System.Drawing.Size(91, 23)
        Me.TextBox_VI2.TabIndex = 24
        Me.TextBox_VI2.Text = "0"
        Me.TextBox_VI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Vi7
        '
        Me.TextBox_Vi7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Vi7.Location = New System.Drawing.Point(46, 47)
        Me.TextBox_Vi7.Name = "TextBox_Vi7"
        Me.TextBox_Vi7.Size = New System.Drawing.Size(91, 23)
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
        Me.GroupBox_A.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Size = New System.Drawing.Size(152, 196)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        '
        'Label_vi26
        '
        Me.Label_vi26.AutoSize = True
        Me.Label_vi26.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi26.Location = New System.Drawing.Point(6, 168)
        Me.Label_vi26.Name = "Label_vi26"
        Me.Label_vi26.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi26.TabIndex = 29
        Me.Label_vi26.Text = "26："
        Me.Label_vi26.Visible = False
        '
        'TextBox_vi26
        '
        Me.TextBox_vi26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi26.Location = New System.Drawing.Point(46, 168)
        Me.TextBox_vi26.Name = "TextBox_vi26"
        Me.TextBox_vi26.Size = New System.Drawing.Size(92, 23)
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
        Me.Label_vi21.Location = New System.Drawing.Point(6, 141)
        Me.Label_vi21.Name = "Label_vi21"
        Me.Label_vi21.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi21.TabIndex = 27
        Me.Label_vi21.Text = "21："
        Me.Label_vi21.Visible = False
        '
        'TextBox_vi21
        '
        Me.TextBox_vi21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi21.Location = New System.Drawing.Point(46, 141)
        Me.TextBox_vi21.Name = "TextBox_vi21"
        Me.TextBox_vi21.Size = New System.Drawing.Size(92, 23)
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
        Me.Label_vi16.Location = New System.Drawing.Point(6, 111)
        Me.Label_vi16.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Label_vi16.Name = "Label_vi16"
        Me.Label_vi16.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi16.TabIndex = 25
        Me.Label_vi16.Text = "16："
        Me.Label_vi16.Visible = False
        '
        'TextBox_vi16
        '
        Me.TextBox_vi16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi16.Location = New System.Drawing.Point(47, 111)
        Me.TextBox_vi16.Name = "TextBox_vi16"
        Me.TextBox_vi16.Size = New System.Drawing.Size(91, 23)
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
        Me.Label_vi11.Location = New System.Drawing.Point(6, 79)
        Me.Label_vi11.Name = "Label_vi11"
        Me.Label_vi11.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi11.TabIndex = 23
        Me.Label_vi11.Text = "11："
        Me.Label_vi11.Visible = False
        '
        'TextBox_vi11
        '
        Me.TextBox_vi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi11.Location = New System.Drawing.Point(46, 80)
        Me.TextBox_vi11.Name = "TextBox_vi11"
        Me.TextBox_vi11.Size = New System.Drawing.Size(94, 23)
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
        Me.Label_vi1.Location = New System.Drawing.Point(6, 20)
        Me.Label_vi1.Name = "Label_vi1"
        Me.Label_vi1.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi1.TabIndex = 7
        Me.Label_vi1.Text = "1："
        '
        'TextBox_VI1
        '
        Me.TextBox_VI1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VI1.Location = New System.Drawing.Point(47, 18)
        Me.TextBox_VI1.Name = "TextBox_VI1"
        Me.TextBox_VI1.Size = New System.Drawing.Size(94, 23)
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
        Me.Label_vi6.Location = New System.Drawing.Point(6, 47)
        Me.Label_vi6.Name = "Label_vi6"
        Me.Label_vi6.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi6.TabIndex = 21
        Me.Label_vi6.Text = "6："
        '
        'TextBox_Vi6
        '
        Me.TextBox_Vi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Vi6.Location = New System.Drawing.Point(47, 47)
        Me.TextBox_Vi6.Name = "TextBox_Vi6"
        Me.TextBox_Vi6.Size = New System.Drawing.Size(94, 23)
        Me.TextBox_Vi6.TabIndex = 22
        Me.TextBox_Vi6.Text = "0"
        Me.TextBox_Vi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(569, 205)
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
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(717, 412)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(666, 205)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(108, 61)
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
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(77, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 25)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(45, 26)
        Me.TextBox_sendtime.TabIndex = 25
        Me.TextBox_sendtime.Text = "200"
        Me.TextBox_sendtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_vrange
        '
        Me.Label_vrange.AutoSize = True
        Me.Label_vrange.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vrange.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vrange.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vrange.Location = New System.Drawing.Point(3, 218)
        Me.Label_vrange.Name = "Label_vrange"
        Me.Label_vrange.Size = New System.Drawing.Size(88, 16)
        Me.Label_vrange.TabIndex = 22
        Me.Label_vrange.Text = "电压量程："
        Me.Label_vrange.Visible = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.Color.Honeydew
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(746, 311)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(86, 23)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        Me.Button_hand_cal.Visible = False
        '
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.Color.Honeydew
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(153, 311)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(105, 23)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        Me.Button_max.Visible = False
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(18, 311)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(86, 23)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点"
        Me.Button_zero.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Honeydew
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 249)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 25)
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
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1191, 588)
        Me.TabControl1.TabIndex = 21
        '
        'DULT24X_V1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1187, 610)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DULT24X_V1"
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
