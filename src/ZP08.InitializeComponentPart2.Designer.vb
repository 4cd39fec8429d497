Partial Class ZP08
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label173
        '
        Me.Label173.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label173.Location = New System.Drawing.Point(6, 31)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(63, 14)
        Me.Label173.TabIndex = 8
        Me.Label173.Text = "最大值："
        '
        'GroupBox_VI22
        '
        Me.GroupBox_VI22.AccessibleDescription = ""
        Me.GroupBox_VI22.Controls.Add(Me.GroupBox27)
        Me.GroupBox_VI22.Controls.Add(Me.TextBox_AVGVI22)
        Me.GroupBox_VI22.Controls.Add(Me.Label136)
        Me.GroupBox_VI22.Controls.Add(Me.TextBox_MINVI22)
        Me.GroupBox_VI22.Controls.Add(Me.Label154)
        Me.GroupBox_VI22.Controls.Add(Me.TextBox_MAXVI22)
        Me.GroupBox_VI22.Controls.Add(Me.Label155)
        Me.GroupBox_VI22.Location = New System.Drawing.Point(745, 298)
        Me.GroupBox_VI22.Name = "GroupBox_VI22"
        Me.GroupBox_VI22.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI22.TabIndex = 53
        Me.GroupBox_VI22.TabStop = False
        Me.GroupBox_VI22.Text = "P6:"
        Me.GroupBox_VI22.Visible = False
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.TextBox40)
        Me.GroupBox27.Controls.Add(Me.Label54)
        Me.GroupBox27.Controls.Add(Me.TextBox41)
        Me.GroupBox27.Controls.Add(Me.Label55)
        Me.GroupBox27.Controls.Add(Me.TextBox42)
        Me.GroupBox27.Controls.Add(Me.Label135)
        Me.GroupBox27.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox27.TabIndex = 14
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "A相电流"
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(72, 104)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(70, 23)
        Me.TextBox40.TabIndex = 13
        Me.TextBox40.Text = "0"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label54.Location = New System.Drawing.Point(6, 105)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(72, 16)
        Me.Label54.TabIndex = 12
        Me.Label54.Text = "平均值："
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(72, 65)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(70, 23)
        Me.TextBox41.TabIndex = 11
        Me.TextBox41.Text = "0"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label55.Location = New System.Drawing.Point(6, 67)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 16)
        Me.Label55.TabIndex = 10
        Me.Label55.Text = "最小值："
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(72, 31)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(70, 23)
        Me.TextBox42.TabIndex = 9
        Me.TextBox42.Text = "0"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label135.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label135.Location = New System.Drawing.Point(6, 31)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(72, 16)
        Me.Label135.TabIndex = 8
        Me.Label135.Text = "最大值："
        '
        'TextBox_AVGVI22
        '
        Me.TextBox_AVGVI22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_AVGVI22.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_AVGVI22.Name = "TextBox_AVGVI22"
        Me.TextBox_AVGVI22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_AVGVI22.TabIndex = 13
        Me.TextBox_AVGVI22.Text = "0"
        Me.TextBox_AVGVI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Honeydew
        Me.Label136.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(6, 105)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(63, 14)
        Me.Label136.TabIndex = 12
        Me.Label136.Text = "平均值："
        '
        'TextBox_MINVI22
        '
        Me.TextBox_MINVI22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI22.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI22.Name = "TextBox_MINVI22"
        Me.TextBox_MINVI22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI22.TabIndex = 11
        Me.TextBox_MINVI22.Text = "0"
        Me.TextBox_MINVI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Honeydew
        Me.Label154.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label154.Location = New System.Drawing.Point(6, 67)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(63, 14)
        Me.Label154.TabIndex = 10
        Me.Label154.Text = "最小值："
        '
        'TextBox_MAXVI22
        '
        Me.TextBox_MAXVI22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI22.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI22.Name = "TextBox_MAXVI22"
        Me.TextBox_MAXVI22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI22.TabIndex = 9
        Me.TextBox_MAXVI22.Text = "0"
        Me.TextBox_MAXVI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Honeydew
        Me.Label155.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label155.Location = New System.Drawing.Point(6, 31)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(63, 14)
        Me.Label155.TabIndex = 8
        Me.Label155.Text = "最大值："
        '
        'GroupBox_VI21
        '
        Me.GroupBox_VI21.Controls.Add(Me.GroupBox25)
        Me.GroupBox_VI21.Controls.Add(Me.TextBoX_AVGVI21)
        Me.GroupBox_VI21.Controls.Add(Me.Label51)
        Me.GroupBox_VI21.Controls.Add(Me.TextBox_MINVI21)
        Me.GroupBox_VI21.Controls.Add(Me.Label52)
        Me.GroupBox_VI21.Controls.Add(Me.TextBox_MAXVI21)
        Me.GroupBox_VI21.Controls.Add(Me.Label53)
        Me.GroupBox_VI21.Location = New System.Drawing.Point(595, 296)
        Me.GroupBox_VI21.Name = "GroupBox_VI21"
        Me.GroupBox_VI21.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI21.TabIndex = 52
        Me.GroupBox_VI21.TabStop = False
        Me.GroupBox_VI21.Text = "P5:"
        Me.GroupBox_VI21.Visible = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.TextBox34)
        Me.GroupBox25.Controls.Add(Me.Label48)
        Me.GroupBox25.Controls.Add(Me.TextBox35)
        Me.GroupBox25.Controls.Add(Me.Label49)
        Me.GroupBox25.Controls.Add(Me.TextBox36)
        Me.GroupBox25.Controls.Add(Me.Label50)
        Me.GroupBox25.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox25.TabIndex = 14
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "A相电流"
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(72, 104)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(70, 23)
        Me.TextBox34.TabIndex = 13
        Me.TextBox34.Text = "0"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label48.Location = New System.Drawing.Point(6, 105)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 16)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "平均值："
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(72, 65)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(70, 23)
        Me.TextBox35.TabIndex = 11
        Me.TextBox35.Text = "0"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label49.Location = New System.Drawing.Point(6, 67)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(72, 16)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "最小值："
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(72, 31)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(70, 23)
        Me.TextBox36.TabIndex = 9
        Me.TextBox36.Text = "0"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label50.Location = New System.Drawing.Point(6, 31)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 16)
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "最大值："
        '
        'TextBoX_AVGVI21
        '
        Me.TextBoX_AVGVI21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoX_AVGVI21.Location = New System.Drawing.Point(62, 103)
        Me.TextBoX_AVGVI21.Name = "TextBoX_AVGVI21"
        Me.TextBoX_AVGVI21.Size = New System.Drawing.Size(70, 23)
        Me.TextBoX_AVGVI21.TabIndex = 13
        Me.TextBoX_AVGVI21.Text = "0"
        Me.TextBoX_AVGVI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Honeydew
        Me.Label51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(6, 105)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 14)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "平均值："
        '
        'TextBox_MINVI21
        '
        Me.TextBox_MINVI21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI21.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI21.Name = "TextBox_MINVI21"
        Me.TextBox_MINVI21.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI21.TabIndex = 11
        Me.TextBox_MINVI21.Text = "0"
        Me.TextBox_MINVI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Honeydew
        Me.Label52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(6, 67)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(63, 14)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "最小值："
        '
        'TextBox_MAXVI21
        '
        Me.TextBox_MAXVI21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI21.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI21.Name = "TextBox_MAXVI21"
        Me.TextBox_MAXVI21.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI21.TabIndex = 9
        Me.TextBox_MAXVI21.Text = "0"
        Me.TextBox_MAXVI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Honeydew
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(6, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 14)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "最大值："
        '
        'GroupBox_VI20
        '
        Me.GroupBox_VI20.Controls.Add(Me.GroupBox20)
        Me.GroupBox_VI20.Controls.Add(Me.TextBox_AVGVI20)
        Me.GroupBox_VI20.Controls.Add(Me.Label45)
        Me.GroupBox_VI20.Controls.Add(Me.TextBox_MINVI20)
        Me.GroupBox_VI20.Controls.Add(Me.Label46)
        Me.GroupBox_VI20.Controls.Add(Me.TextBox_MAXVI20)
        Me.GroupBox_VI20.Controls.Add(Me.Label47)
        Me.GroupBox_VI20.Location = New System.Drawing.Point(448, 293)
        Me.GroupBox_VI20.Name = "GroupBox_VI20"
        Me.GroupBox_VI20.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI20.TabIndex = 51
        Me.GroupBox_VI20.TabStop = False
        Me.GroupBox_VI20.Text = "P4:"
        Me.GroupBox_VI20.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox25)
        Me.GroupBox20.Controls.Add(Me.Label31)
        Me.GroupBox20.Controls.Add(Me.TextBox26)
        Me.GroupBox20.Controls.Add(Me.Label43)
        Me.GroupBox20.Controls.Add(Me.TextBox27)
        Me.GroupBox20.Controls.Add(Me.Label44)
        Me.GroupBox20.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox20.TabIndex = 14
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "A相电流"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(72, 104)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(70, 23)
        Me.TextBox25.TabIndex = 13
        Me.TextBox25.Text = "0"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label31.Location = New System.Drawing.Point(6, 105)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 16)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "平均值："
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(72, 65)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(70, 23)
        Me.TextBox26.TabIndex = 11
        Me.TextBox26.Text = "0"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label43.Location = New System.Drawing.Point(6, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 16)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "最小值："
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(72, 31)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(70, 23)
        Me.TextBox27.TabIndex = 9
        Me.TextBox27.Text = "0"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label44.Location = New System.Drawing.Point(6, 31)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 16)
        Me.Label44.TabIndex = 8
        Me.Label44.Text = "最大值："
        '
        'TextBox_AVGVI20
        '
        Me.TextBox_AVGVI20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_AVGVI20.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_AVGVI20.Name = "TextBox_AVGVI20"
        Me.TextBox_AVGVI20.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_AVGVI20.TabIndex = 13
        Me.TextBox_AVGVI20.Text = "0"
        Me.TextBox_AVGVI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Honeydew
        Me.Label45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(6, 105)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 14)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "平均值："
        '
        'TextBox_MINVI20
        '
        Me.TextBox_MINVI20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI20.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI20.Name = "TextBox_MINVI20"
        Me.TextBox_MINVI20.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI20.TabIndex = 11
        Me.TextBox_MINVI20.Text = "0"
        Me.TextBox_MINVI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Honeydew
        Me.Label46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(6, 67)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 14)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "最小值："
        '
        'TextBox_MAXVI20
        '
        Me.TextBox_MAXVI20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI20.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI20.Name = "TextBox_MAXVI20"
        Me.TextBox_MAXVI20.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI20.TabIndex = 9
        Me.TextBox_MAXVI20.Text = "0"
        Me.TextBox_MAXVI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Honeydew
        Me.Label47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(6, 31)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 14)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "最大值："
        '
        'GroupBox_VI19
        '
        Me.GroupBox_VI19.Controls.Add(Me.GroupBox17)
        Me.GroupBox_VI19.Controls.Add(Me.TextBox_AVGVI19)
        Me.GroupBox_VI19.Controls.Add(Me.Label27)
        Me.GroupBox_VI19.Controls.Add(Me.TextBox_MINVI19)
        Me.GroupBox_VI19.Controls.Add(Me.Label28)
        Me.GroupBox_VI19.Controls.Add(Me.TextBox_MAXVI19)
        Me.GroupBox_VI19.Controls.Add(Me.Label30)
        Me.GroupBox_VI19.Location = New System.Drawing.Point(299, 294)
        Me.GroupBox_VI19.Name = "GroupBox_VI19"
        Me.GroupBox_VI19.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI19.TabIndex = 50
        Me.GroupBox_VI19.TabStop = False
        Me.GroupBox_VI19.Text = "P3:"
        Me.GroupBox_VI19.Visible = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox16)
        Me.GroupBox17.Controls.Add(Me.Label24)
        Me.GroupBox17.Controls.Add(Me.TextBox17)
        Me.GroupBox17.Controls.Add(Me.Label25)
        Me.GroupBox17.Controls.Add(Me.TextBox18)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox17.TabIndex = 14
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "A相电流"
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(72, 104)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(70, 23)
        Me.TextBox16.TabIndex = 13
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label24.Location = New System.Drawing.Point(6, 105)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "平均值："
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(72, 65)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(70, 23)
        Me.TextBox17.TabIndex = 11
        Me.TextBox17.Text = "0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label25.Location = New System.Drawing.Point(6, 67)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "最小值："
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(72, 31)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(70, 23)
        Me.TextBox18.TabIndex = 9
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label26.Location = New System.Drawing.Point(6, 31)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "最大值："
        '
        'TextBox_AVGVI19
        '
        Me.TextBox_AVGVI19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_AVGVI19.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_AVGVI19.Name = "TextBox_AVGVI19"
        Me.TextBox_AVGVI19.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_AVGVI19.TabIndex = 13
        Me.TextBox_AVGVI19.Text = "0"
        Me.TextBox_AVGVI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(6, 105)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 14)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "平均值："
        '
        'TextBox_MINVI19
        '
        Me.TextBox_MINVI19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI19.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI19.Name = "TextBox_MINVI19"
        Me.TextBox_MINVI19.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI19.TabIndex = 11
        Me.TextBox_MINVI19.Text = "0"
        Me.TextBox_MINVI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        Me.Label28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(6, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 14)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "最小值："
        '
        'TextBox_MAXVI19
        '
        Me.TextBox_MAXVI19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI19.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI19.Name = "TextBox_MAXVI19"
        Me.TextBox_MAXVI19.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI19.TabIndex = 9
        Me.TextBox_MAXVI19.Text = "0"
        Me.TextBox_MAXVI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 31)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 14)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "最大值："
        '
        'GroupBox_VI18
        '
        Me.GroupBox_VI18.Controls.Add(Me.GroupBox13)
        Me.GroupBox_VI18.Controls.Add(Me.TextBox_AVGVI18)
        Me.GroupBox_VI18.Controls.Add(Me.Label21)
        Me.GroupBox_VI18.Controls.Add(Me.TextBox_MINVI18)
        Me.GroupBox_VI18.Controls.Add(Me.Label22)
        Me.GroupBox_VI18.Controls.Add(Me.TextBox_MAXVI18)
        Me.GroupBox_VI18.Controls.Add(Me.Label23)
        Me.GroupBox_VI18.Location = New System.Drawing.Point(152, 293)
        Me.GroupBox_VI18.Name = "GroupBox_VI18"
        Me.GroupBox_VI18.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI18.TabIndex = 49
        Me.GroupBox_VI18.TabStop = False
        Me.GroupBox_VI18.Text = "P2:"
        Me.GroupBox_VI18.Visible = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox1)
        Me.GroupBox13.Controls.Add(Me.Label1)
        Me.GroupBox13.Controls.Add(Me.TextBox2)
        Me.GroupBox13.Controls.Add(Me.Label2)
        Me.GroupBox13.Controls.Add(Me.TextBox3)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox13.TabIndex = 14
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "A相电流"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(72, 104)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(6, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "平均值："
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(72, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "最小值："
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(72, 31)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(6, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "最大值："
        '
        'TextBox_AVGVI18
        '
        Me.TextBox_AVGVI18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_AVGVI18.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_AVGVI18.Name = "TextBox_AVGVI18"
        Me.TextBox_AVGVI18.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_AVGVI18.TabIndex = 13
        Me.TextBox_AVGVI18.Text = "0"
        Me.TextBox_AVGVI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(6, 105)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "平均值："
        '
        'TextBox_MINVI18
        '
        Me.TextBox_MINVI18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI18.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI18.Name = "TextBox_MINVI18"
        Me.TextBox_MINVI18.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI18.TabIndex = 11
        Me.TextBox_MINVI18.Text = "0"
        Me.TextBox_MINVI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 14)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "最小值："
        '
        'TextBox_MAXVI18
        '
        Me.TextBox_MAXVI18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI18.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI18.Name = "TextBox_MAXVI18"
        Me.TextBox_MAXVI18.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI18.TabIndex = 9
        Me.TextBox_MAXVI18.Text = "0"
        Me.TextBox_MAXVI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        Me.Label23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "最大值："
        '
        'GroupBox_VI12
        '
        Me.GroupBox_VI12.Controls.Add(Me.TextBox_avgvi12)
        Me.GroupBox_VI12.Controls.Add(Me.Label58)
        Me.GroupBox_VI12.Controls.Add(Me.TextBox_minvi12)
        Me.GroupBox_VI12.Controls.Add(Me.Label59)
        Me.GroupBox_VI12.Controls.Add(Me.TextBox_maxvi12)
        Me.GroupBox_VI12.Controls.Add(Me.Label60)
        Me.GroupBox_VI12.Location = New System.Drawing.Point(452, 147)
        Me.GroupBox_VI12.Name = "GroupBox_VI12"
        Me.GroupBox_VI12.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_VI12.TabIndex = 48
        Me.GroupBox_VI12.TabStop = False
        Me.GroupBox_VI12.Text = "I4:"
        Me.GroupBox_VI12.Visible = False
        '
        'TextBox_avgvi12
        '
        Me.TextBox_avgvi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi12.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi12.Name = "TextBox_avgvi12"
        Me.TextBox_avgvi12.Size = New System.Drawing.Size(70, 23)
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
        Me.Label58.Location = New System.Drawing.Point(6, 105)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(63, 14)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "平均值："
        '
        'TextBox_minvi12
        '
        Me.TextBox_minvi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi12.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi12.Name = "TextBox_minvi12"
        Me.TextBox_minvi12.Size = New System.Drawing.Size(70, 23)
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
        Me.Label59.Location = New System.Drawing.Point(6, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(63, 14)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "最小值："
        '
        'TextBox_maxvi12
        '
        Me.TextBox_maxvi12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi12.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi12.Name = "TextBox_maxvi12"
        Me.TextBox_maxvi12.Size = New System.Drawing.Size(70, 23)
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
        Me.Label60.Location = New System.Drawing.Point(6, 31)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 14)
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
        Me.GroupBox_VI11.Location = New System.Drawing.Point(304, 147)
        Me.GroupBox_VI11.Name = "GroupBox_VI11"
        Me.GroupBox_VI11.Size = New System.Drawing.Size(137, 139)
        Me.GroupBox_VI11.TabIndex = 47
        Me.GroupBox_VI11.TabStop = False
        Me.GroupBox_VI11.Text = "I3:"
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
        Me.TextBox32.Location = New System.Drawing.Point(72, 65)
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
        Me.TextBox33.Location = New System.Drawing.Point(72, 31)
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
        'TextBox_avgvi11
        '
        Me.TextBox_avgvi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi11.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi11.Name = "TextBox_avgvi11"
        Me.TextBox_avgvi11.Size = New System.Drawing.Size(70, 23)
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
        Me.Label85.Location = New System.Drawing.Point(6, 105)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(63, 14)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "平均值："
        '
        'TextBox_minvi11
        '
        Me.TextBox_minvi11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi11.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi11.Name = "TextBox_minvi11"
        Me.TextBox_minvi11.Size = New System.Drawing.Size(70, 23)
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
        Me.Label86.Location = New System.Drawing.Point(6, 67)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(63, 14)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "最小值："
    End Sub

End Class
