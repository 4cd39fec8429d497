Partial Class ZP08
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(80, 16)
        Me.Label144.TabIndex = 9
        Me.Label144.Text = "反相电度1"
        Me.TextBox_NKWH1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH1.Location = New System.Drawing.Point(88, 16)
        Me.TextBox_NKWH1.Name = "TextBox_NKWH1"
        Me.TextBox_NKWH1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_NKWH1.TabIndex = 8
        Me.TextBox_NKWH1.Text = "0"
        Me.TextBox_NKWH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox11.Controls.Add(Me.Label157)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV8)
        Me.GroupBox11.Controls.Add(Me.Label158)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV7)
        Me.GroupBox11.Controls.Add(Me.Label159)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV6)
        Me.GroupBox11.Controls.Add(Me.Label160)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV5)
        Me.GroupBox11.Controls.Add(Me.Label162)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV4)
        Me.GroupBox11.Controls.Add(Me.Label163)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV3)
        Me.GroupBox11.Controls.Add(Me.Label168)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV2)
        Me.GroupBox11.Controls.Add(Me.Label169)
        Me.GroupBox11.Controls.Add(Me.TextBox_DV1)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(690, 1)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(106, 226)
        Me.GroupBox11.TabIndex = 30
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "带符号"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(4, 202)
        Me.Label157.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(23, 15)
        Me.Label157.TabIndex = 23
        Me.Label157.Text = "V8"
        '
        'TextBox_DV8
        '
        Me.TextBox_DV8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV8.Location = New System.Drawing.Point(33, 199)
        Me.TextBox_DV8.Name = "TextBox_DV8"
        Me.TextBox_DV8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV8.TabIndex = 22
        Me.TextBox_DV8.Text = "0"
        Me.TextBox_DV8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(4, 176)
        Me.Label158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(23, 15)
        Me.Label158.TabIndex = 21
        Me.Label158.Text = "V7"
        '
        'TextBox_DV7
        '
        Me.TextBox_DV7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV7.Location = New System.Drawing.Point(33, 174)
        Me.TextBox_DV7.Name = "TextBox_DV7"
        Me.TextBox_DV7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV7.TabIndex = 20
        Me.TextBox_DV7.Text = "0"
        Me.TextBox_DV7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(3, 149)
        Me.Label159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(23, 15)
        Me.Label159.TabIndex = 19
        Me.Label159.Text = "V6"
        '
        'TextBox_DV6
        '
        Me.TextBox_DV6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV6.Location = New System.Drawing.Point(33, 146)
        Me.TextBox_DV6.Name = "TextBox_DV6"
        Me.TextBox_DV6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV6.TabIndex = 18
        Me.TextBox_DV6.Text = "0"
        Me.TextBox_DV6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(4, 121)
        Me.Label160.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(23, 15)
        Me.Label160.TabIndex = 17
        Me.Label160.Text = "V5"
        '
        'TextBox_DV5
        '
        Me.TextBox_DV5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV5.Location = New System.Drawing.Point(33, 118)
        Me.TextBox_DV5.Name = "TextBox_DV5"
        Me.TextBox_DV5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV5.TabIndex = 16
        Me.TextBox_DV5.Text = "0"
        Me.TextBox_DV5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(4, 95)
        Me.Label162.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(23, 15)
        Me.Label162.TabIndex = 15
        Me.Label162.Text = "V4"
        '
        'TextBox_DV4
        '
        Me.TextBox_DV4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV4.Location = New System.Drawing.Point(33, 93)
        Me.TextBox_DV4.Name = "TextBox_DV4"
        Me.TextBox_DV4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV4.TabIndex = 14
        Me.TextBox_DV4.Text = "0"
        Me.TextBox_DV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(4, 68)
        Me.Label163.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(23, 15)
        Me.Label163.TabIndex = 13
        Me.Label163.Text = "V3"
        '
        'TextBox_DV3
        '
        Me.TextBox_DV3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV3.Location = New System.Drawing.Point(33, 66)
        Me.TextBox_DV3.Name = "TextBox_DV3"
        Me.TextBox_DV3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV3.TabIndex = 12
        Me.TextBox_DV3.Text = "0"
        Me.TextBox_DV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(4, 42)
        Me.Label168.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(23, 15)
        Me.Label168.TabIndex = 11
        Me.Label168.Text = "V2"
        '
        'TextBox_DV2
        '
        Me.TextBox_DV2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV2.Location = New System.Drawing.Point(33, 39)
        Me.TextBox_DV2.Name = "TextBox_DV2"
        Me.TextBox_DV2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV2.TabIndex = 10
        Me.TextBox_DV2.Text = "0"
        Me.TextBox_DV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(4, 16)
        Me.Label169.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(23, 15)
        Me.Label169.TabIndex = 9
        Me.Label169.Text = "V1"
        '
        'TextBox_DV1
        '
        Me.TextBox_DV1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_DV1.Location = New System.Drawing.Point(33, 14)
        Me.TextBox_DV1.Name = "TextBox_DV1"
        Me.TextBox_DV1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_DV1.TabIndex = 8
        Me.TextBox_DV1.Text = "0"
        Me.TextBox_DV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label126)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH8)
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH7)
        Me.GroupBox8.Controls.Add(Me.Label128)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH6)
        Me.GroupBox8.Controls.Add(Me.Label129)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH5)
        Me.GroupBox8.Controls.Add(Me.Label130)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH4)
        Me.GroupBox8.Controls.Add(Me.Label131)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH3)
        Me.GroupBox8.Controls.Add(Me.Label132)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH2)
        Me.GroupBox8.Controls.Add(Me.Label133)
        Me.GroupBox8.Controls.Add(Me.TextBox_FKWH1)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox8.Location = New System.Drawing.Point(347, 1)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(164, 226)
        Me.GroupBox8.TabIndex = 49
        Me.GroupBox8.TabStop = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(4, 202)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(80, 16)
        Me.Label126.TabIndex = 23
        Me.Label126.Text = "正相电度8"
        '
        'TextBox_FKWH8
        '
        Me.TextBox_FKWH8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH8.Location = New System.Drawing.Point(89, 200)
        Me.TextBox_FKWH8.Name = "TextBox_FKWH8"
        Me.TextBox_FKWH8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH8.TabIndex = 22
        Me.TextBox_FKWH8.Text = "0"
        Me.TextBox_FKWH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(4, 176)
        Me.Label127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(80, 16)
        Me.Label127.TabIndex = 21
        Me.Label127.Text = "正相电度7"
        '
        'TextBox_FKWH7
        '
        Me.TextBox_FKWH7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH7.Location = New System.Drawing.Point(89, 174)
        Me.TextBox_FKWH7.Name = "TextBox_FKWH7"
        Me.TextBox_FKWH7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH7.TabIndex = 20
        Me.TextBox_FKWH7.Text = "0"
        Me.TextBox_FKWH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 149)
        Me.Label128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(80, 16)
        Me.Label128.TabIndex = 19
        Me.Label128.Text = "正相电度6"
        '
        'TextBox_FKWH6
        '
        Me.TextBox_FKWH6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH6.Location = New System.Drawing.Point(89, 147)
        Me.TextBox_FKWH6.Name = "TextBox_FKWH6"
        Me.TextBox_FKWH6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH6.TabIndex = 18
        Me.TextBox_FKWH6.Text = "0"
        Me.TextBox_FKWH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(4, 121)
        Me.Label129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(80, 16)
        Me.Label129.TabIndex = 17
        Me.Label129.Text = "正相电度5"
        '
        'TextBox_FKWH5
        '
        Me.TextBox_FKWH5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH5.Location = New System.Drawing.Point(89, 119)
        Me.TextBox_FKWH5.Name = "TextBox_FKWH5"
        Me.TextBox_FKWH5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH5.TabIndex = 16
        Me.TextBox_FKWH5.Text = "0"
        Me.TextBox_FKWH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(4, 95)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(80, 16)
        Me.Label130.TabIndex = 15
        Me.Label130.Text = "正相电度4"
        '
        'TextBox_FKWH4
        '
        Me.TextBox_FKWH4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH4.Location = New System.Drawing.Point(89, 94)
        Me.TextBox_FKWH4.Name = "TextBox_FKWH4"
        Me.TextBox_FKWH4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH4.TabIndex = 14
        Me.TextBox_FKWH4.Text = "0"
        Me.TextBox_FKWH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(4, 68)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(80, 16)
        Me.Label131.TabIndex = 13
        Me.Label131.Text = "正相电度3"
        '
        'TextBox_FKWH3
        '
        Me.TextBox_FKWH3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH3.Location = New System.Drawing.Point(89, 66)
        Me.TextBox_FKWH3.Name = "TextBox_FKWH3"
        Me.TextBox_FKWH3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH3.TabIndex = 12
        Me.TextBox_FKWH3.Text = "0"
        Me.TextBox_FKWH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(4, 42)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(80, 16)
        Me.Label132.TabIndex = 11
        Me.Label132.Text = "正相电度2"
        '
        'TextBox_FKWH2
        '
        Me.TextBox_FKWH2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH2.Location = New System.Drawing.Point(89, 40)
        Me.TextBox_FKWH2.Name = "TextBox_FKWH2"
        Me.TextBox_FKWH2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH2.TabIndex = 10
        Me.TextBox_FKWH2.Text = "0"
        Me.TextBox_FKWH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(4, 16)
        Me.Label133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(80, 16)
        Me.Label133.TabIndex = 9
        Me.Label133.Text = "正相电度1"
        '
        'TextBox_FKWH1
        '
        Me.TextBox_FKWH1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH1.Location = New System.Drawing.Point(88, 16)
        Me.TextBox_FKWH1.Name = "TextBox_FKWH1"
        Me.TextBox_FKWH1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_FKWH1.TabIndex = 8
        Me.TextBox_FKWH1.Text = "0"
        Me.TextBox_FKWH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label118)
        Me.GroupBox4.Controls.Add(Me.TextBox_P8)
        Me.GroupBox4.Controls.Add(Me.Label119)
        Me.GroupBox4.Controls.Add(Me.TextBox_P7)
        Me.GroupBox4.Controls.Add(Me.Label120)
        Me.GroupBox4.Controls.Add(Me.TextBox_P6)
        Me.GroupBox4.Controls.Add(Me.Label121)
        Me.GroupBox4.Controls.Add(Me.TextBox_P5)
        Me.GroupBox4.Controls.Add(Me.Label122)
        Me.GroupBox4.Controls.Add(Me.TextBox_P4)
        Me.GroupBox4.Controls.Add(Me.Label123)
        Me.GroupBox4.Controls.Add(Me.TextBox_P3)
        Me.GroupBox4.Controls.Add(Me.Label124)
        Me.GroupBox4.Controls.Add(Me.TextBox_P2)
        Me.GroupBox4.Controls.Add(Me.Label125)
        Me.GroupBox4.Controls.Add(Me.TextBox_P1)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.Location = New System.Drawing.Point(232, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(108, 226)
        Me.GroupBox4.TabIndex = 30
        Me.GroupBox4.TabStop = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(4, 202)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(24, 16)
        Me.Label118.TabIndex = 23
        Me.Label118.Text = "P8"
        '
        'TextBox_P8
        '
        Me.TextBox_P8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P8.Location = New System.Drawing.Point(33, 199)
        Me.TextBox_P8.Name = "TextBox_P8"
        Me.TextBox_P8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P8.TabIndex = 22
        Me.TextBox_P8.Text = "0"
        Me.TextBox_P8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(4, 176)
        Me.Label119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(24, 16)
        Me.Label119.TabIndex = 21
        Me.Label119.Text = "P7"
        '
        'TextBox_P7
        '
        Me.TextBox_P7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P7.Location = New System.Drawing.Point(33, 174)
        Me.TextBox_P7.Name = "TextBox_P7"
        Me.TextBox_P7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P7.TabIndex = 20
        Me.TextBox_P7.Text = "0"
        Me.TextBox_P7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(3, 149)
        Me.Label120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(24, 16)
        Me.Label120.TabIndex = 19
        Me.Label120.Text = "P6"
        '
        'TextBox_P6
        '
        Me.TextBox_P6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P6.Location = New System.Drawing.Point(33, 146)
        Me.TextBox_P6.Name = "TextBox_P6"
        Me.TextBox_P6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P6.TabIndex = 18
        Me.TextBox_P6.Text = "0"
        Me.TextBox_P6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(4, 121)
        Me.Label121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(24, 16)
        Me.Label121.TabIndex = 17
        Me.Label121.Text = "P5"
        '
        'TextBox_P5
        '
        Me.TextBox_P5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P5.Location = New System.Drawing.Point(33, 118)
        Me.TextBox_P5.Name = "TextBox_P5"
        Me.TextBox_P5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P5.TabIndex = 16
        Me.TextBox_P5.Text = "0"
        Me.TextBox_P5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(4, 95)
        Me.Label122.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(24, 16)
        Me.Label122.TabIndex = 15
        Me.Label122.Text = "P4"
        '
        'TextBox_P4
        '
        Me.TextBox_P4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P4.Location = New System.Drawing.Point(33, 93)
        Me.TextBox_P4.Name = "TextBox_P4"
        Me.TextBox_P4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P4.TabIndex = 14
        Me.TextBox_P4.Text = "0"
        Me.TextBox_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(4, 68)
        Me.Label123.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(24, 16)
        Me.Label123.TabIndex = 13
        Me.Label123.Text = "P3"
        '
        'TextBox_P3
        '
        Me.TextBox_P3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P3.Location = New System.Drawing.Point(33, 66)
        Me.TextBox_P3.Name = "TextBox_P3"
        Me.TextBox_P3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P3.TabIndex = 12
        Me.TextBox_P3.Text = "0"
        Me.TextBox_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(4, 42)
        Me.Label124.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(24, 16)
        Me.Label124.TabIndex = 11
        Me.Label124.Text = "P2"
        '
        'TextBox_P2
        '
        Me.TextBox_P2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P2.Location = New System.Drawing.Point(33, 39)
        Me.TextBox_P2.Name = "TextBox_P2"
        Me.TextBox_P2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P2.TabIndex = 10
        Me.TextBox_P2.Text = "0"
        Me.TextBox_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(4, 16)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(24, 16)
        Me.Label125.TabIndex = 9
        Me.Label125.Text = "P1"
        '
        'TextBox_P1
        '
        Me.TextBox_P1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P1.Location = New System.Drawing.Point(33, 14)
        Me.TextBox_P1.Name = "TextBox_P1"
        Me.TextBox_P1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_P1.TabIndex = 8
        Me.TextBox_P1.Text = "0"
        Me.TextBox_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label110)
        Me.GroupBox3.Controls.Add(Me.TextBox_I8)
        Me.GroupBox3.Controls.Add(Me.Label111)
        Me.GroupBox3.Controls.Add(Me.TextBox_I7)
        Me.GroupBox3.Controls.Add(Me.Label112)
        Me.GroupBox3.Controls.Add(Me.TextBox_I6)
        Me.GroupBox3.Controls.Add(Me.Label113)
        Me.GroupBox3.Controls.Add(Me.TextBox_I5)
        Me.GroupBox3.Controls.Add(Me.Label114)
        Me.GroupBox3.Controls.Add(Me.TextBox_I4)
        Me.GroupBox3.Controls.Add(Me.Label115)
        Me.GroupBox3.Controls.Add(Me.TextBox_I3)
        Me.GroupBox3.Controls.Add(Me.Label116)
        Me.GroupBox3.Controls.Add(Me.TextBox_I2)
        Me.GroupBox3.Controls.Add(Me.Label117)
        Me.GroupBox3.Controls.Add(Me.TextBox_I1)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(118, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(108, 226)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "无符号"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(4, 202)
        Me.Label110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(23, 15)
        Me.Label110.TabIndex = 23
        Me.Label110.Text = "I8"
        '
        'TextBox_I8
        '
        Me.TextBox_I8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I8.Location = New System.Drawing.Point(33, 199)
        Me.TextBox_I8.Name = "TextBox_I8"
        Me.TextBox_I8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I8.TabIndex = 22
        Me.TextBox_I8.Text = "0"
        Me.TextBox_I8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(4, 176)
        Me.Label111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(23, 15)
        Me.Label111.TabIndex = 21
        Me.Label111.Text = "I7"
        '
        'TextBox_I7
        '
        Me.TextBox_I7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I7.Location = New System.Drawing.Point(33, 174)
        Me.TextBox_I7.Name = "TextBox_I7"
        Me.TextBox_I7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I7.TabIndex = 20
        Me.TextBox_I7.Text = "0"
        Me.TextBox_I7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(3, 149)
        Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(23, 15)
        Me.Label112.TabIndex = 19
        Me.Label112.Text = "I6"
        '
        'TextBox_I6
        '
        Me.TextBox_I6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I6.Location = New System.Drawing.Point(33, 146)
        Me.TextBox_I6.Name = "TextBox_I6"
        Me.TextBox_I6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I6.TabIndex = 18
        Me.TextBox_I6.Text = "0"
        Me.TextBox_I6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(4, 121)
        Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(23, 15)
        Me.Label113.TabIndex = 17
        Me.Label113.Text = "I5"
        '
        'TextBox_I5
        '
        Me.TextBox_I5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I5.Location = New System.Drawing.Point(33, 118)
        Me.TextBox_I5.Name = "TextBox_I5"
        Me.TextBox_I5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I5.TabIndex = 16
        Me.TextBox_I5.Text = "0"
        Me.TextBox_I5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(4, 95)
        Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(23, 15)
        Me.Label114.TabIndex = 15
        Me.Label114.Text = "I4"
        '
        'TextBox_I4
        '
        Me.TextBox_I4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I4.Location = New System.Drawing.Point(33, 93)
        Me.TextBox_I4.Name = "TextBox_I4"
        Me.TextBox_I4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I4.TabIndex = 14
        Me.TextBox_I4.Text = "0"
        Me.TextBox_I4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(4, 68)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(23, 15)
        Me.Label115.TabIndex = 13
        Me.Label115.Text = "I3"
        '
        'TextBox_I3
        '
        Me.TextBox_I3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I3.Location = New System.Drawing.Point(33, 66)
        Me.TextBox_I3.Name = "TextBox_I3"
        Me.TextBox_I3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I3.TabIndex = 12
        Me.TextBox_I3.Text = "0"
        Me.TextBox_I3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(4, 42)
        Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(23, 15)
        Me.Label116.TabIndex = 11
        Me.Label116.Text = "I2"
        '
        'TextBox_I2
        '
        Me.TextBox_I2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I2.Location = New System.Drawing.Point(33, 39)
        Me.TextBox_I2.Name = "TextBox_I2"
        Me.TextBox_I2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I2.TabIndex = 10
        Me.TextBox_I2.Text = "0"
        Me.TextBox_I2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(4, 16)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(23, 15)
        Me.Label117.TabIndex = 9
        Me.Label117.Text = "I1"
        '
        'TextBox_I1
        '
        Me.TextBox_I1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_I1.Location = New System.Drawing.Point(33, 14)
        Me.TextBox_I1.Name = "TextBox_I1"
        Me.TextBox_I1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_I1.TabIndex = 8
        Me.TextBox_I1.Text = "0"
        Me.TextBox_I1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Honeydew
        Me.Button5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(489, 343)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 23)
        Me.Button5.TabIndex = 48
        Me.Button5.Text = "2倍放大"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Honeydew
        Me.Button6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(364, 343)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 23)
        Me.Button6.TabIndex = 47
        Me.Button6.Text = "1倍放大"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button_IP_INIT
        '
        Me.Button_IP_INIT.BackColor = System.Drawing.Color.Honeydew
        Me.Button_IP_INIT.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_IP_INIT.Location = New System.Drawing.Point(250, 263)
        Me.Button_IP_INIT.Name = "Button_IP_INIT"
        Me.Button_IP_INIT.Size = New System.Drawing.Size(128, 25)
        Me.Button_IP_INIT.TabIndex = 46
        Me.Button_IP_INIT.Text = "IP地址初始化"
        Me.Button_IP_INIT.UseVisualStyleBackColor = False
        Me.Button_IP_INIT.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Honeydew
        Me.Button3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(360, 382)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(203, 23)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "手动校准（额定值一半）"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Honeydew
        Me.Button2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(239, 312)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 23)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "额定值输入校准"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button_range
        '
        Me.Button_range.BackColor = System.Drawing.Color.Honeydew
        Me.Button_range.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_range.Location = New System.Drawing.Point(607, 311)
        Me.Button_range.Name = "Button_range"
        Me.Button_range.Size = New System.Drawing.Size(96, 23)
        Me.Button_range.TabIndex = 42
        Me.Button_range.Text = "量程设置"
        Me.Button_range.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Honeydew
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(190, 241)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(288, 237)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxRecieve.Location = New System.Drawing.Point(3, 341)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(351, 95)
        Me.TextBoxRecieve.TabIndex = 10
        Me.TextBoxRecieve.Text = ""
        '
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(103, 237)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.Label109)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V8)
        Me.GroupBox_A.Controls.Add(Me.Label108)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V7)
        Me.GroupBox_A.Controls.Add(Me.Label107)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V6)
        Me.GroupBox_A.Controls.Add(Me.Label106)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V5)
        Me.GroupBox_A.Controls.Add(Me.Label105)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V4)
        Me.GroupBox_A.Controls.Add(Me.Label104)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V3)
        Me.GroupBox_A.Controls.Add(Me.Label103)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V2)
        Me.GroupBox_A.Controls.Add(Me.Label29)
        Me.GroupBox_A.Controls.Add(Me.TextBox_V1)
        Me.GroupBox_A.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_A.Font = New System.Drawing.Font("宋体", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox_A.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Size = New System.Drawing.Size(106, 226)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        Me.GroupBox_A.Text = "无符号"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(4, 202)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(23, 15)
        Me.Label109.TabIndex = 23
        Me.Label109.Text = "V8"
        '
        'TextBox_V8
        '
        Me.TextBox_V8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V8.Location = New System.Drawing.Point(33, 199)
        Me.TextBox_V8.Name = "TextBox_V8"
        Me.TextBox_V8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V8.TabIndex = 22
        Me.TextBox_V8.Text = "0"
        Me.TextBox_V8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(4, 176)
        Me.Label108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(23, 15)
        Me.Label108.TabIndex = 21
        Me.Label108.Text = "V7"
        '
        'TextBox_V7
        '
        Me.TextBox_V7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V7.Location = New System.Drawing.Point(33, 174)
        Me.TextBox_V7.Name = "TextBox_V7"
        Me.TextBox_V7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V7.TabIndex = 20
        Me.TextBox_V7.Text = "0"
        Me.TextBox_V7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(3, 149)
        Me.Label107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(23, 15)
        Me.Label107.TabIndex = 19
        Me.Label107.Text = "V6"
        '
        'TextBox_V6
        '
        Me.TextBox_V6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V6.Location = New System.Drawing.Point(33, 146)
        Me.TextBox_V6.Name = "TextBox_V6"
        Me.TextBox_V6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V6.TabIndex = 18
        Me.TextBox_V6.Text = "0"
        Me.TextBox_V6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(4, 121)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(23, 15)
        Me.Label106.TabIndex = 17
        Me.Label106.Text = "V5"
        '
        'TextBox_V5
        '
        Me.TextBox_V5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V5.Location = New System.Drawing.Point(33, 118)
        Me.TextBox_V5.Name = "TextBox_V5"
        Me.TextBox_V5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V5.TabIndex = 16
        Me.TextBox_V5.Text = "0"
        Me.TextBox_V5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(4, 95)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(23, 15)
        Me.Label105.TabIndex = 15
        Me.Label105.Text = "V4"
        '
        'TextBox_V4
        '
        Me.TextBox_V4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V4.Location = New System.Drawing.Point(33, 93)
        Me.TextBox_V4.Name = "TextBox_V4"
        Me.TextBox_V4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V4.TabIndex = 14
        Me.TextBox_V4.Text = "0"
        Me.TextBox_V4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(4, 68)
        Me.Label104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(23, 15)
        Me.Label104.TabIndex = 13
        Me.Label104.Text = "V3"
        '
        'TextBox_V3
        '
        Me.TextBox_V3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V3.Location = New System.Drawing.Point(33, 66)
        Me.TextBox_V3.Name = "TextBox_V3"
        Me.TextBox_V3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V3.TabIndex = 12
        Me.TextBox_V3.Text = "0"
        Me.TextBox_V3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(4, 42)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(23, 15)
        Me.Label103.TabIndex = 11
        Me.Label103.Text = "V2"
        '
        'TextBox_V2
        '
        Me.TextBox_V2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V2.Location = New System.Drawing.Point(33, 39)
        Me.TextBox_V2.Name = "TextBox_V2"
        Me.TextBox_V2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V2.TabIndex = 10
        Me.TextBox_V2.Text = "0"
        Me.TextBox_V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(4, 16)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 15)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "V1"
        '
        'TextBox_V1
        '
        Me.TextBox_V1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V1.Location = New System.Drawing.Point(33, 14)
        Me.TextBox_V1.Name = "TextBox_V1"
    End Sub

End Class
