Partial Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label166
        '
        Label166.BackColor = System.Drawing.Color.MediumTurquoise
        Label166.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label166.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label166.Location = New System.Drawing.Point(8, 39)
        Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(89, 20)
        Label166.TabIndex = 8
        Label166.Text = "最大值："
        '
        'TextBox_AVGVI23
        '
        TextBox_AVGVI23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_AVGVI23.Location = New System.Drawing.Point(83, 129)
        TextBox_AVGVI23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_AVGVI23.Name = "TextBox_AVGVI23"
        TextBox_AVGVI23.Size = New System.Drawing.Size(92, 27)
        TextBox_AVGVI23.TabIndex = 13
        TextBox_AVGVI23.Text = "0"
        TextBox_AVGVI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Label167.AutoSize = True
        Label167.BackColor = System.Drawing.Color.Honeydew
        Label167.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Label167.Location = New System.Drawing.Point(8, 131)
        Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(80, 18)
        Label167.TabIndex = 12
        Label167.Text = "平均值："
        '
        'TextBox_MINVI23
        '
        TextBox_MINVI23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MINVI23.Location = New System.Drawing.Point(83, 80)
        TextBox_MINVI23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MINVI23.Name = "TextBox_MINVI23"
        TextBox_MINVI23.Size = New System.Drawing.Size(92, 27)
        TextBox_MINVI23.TabIndex = 11
        TextBox_MINVI23.Text = "0"
        TextBox_MINVI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label172
        '
        Label172.AutoSize = True
        Label172.BackColor = System.Drawing.Color.Honeydew
        Label172.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label172.ForeColor = System.Drawing.SystemColors.ControlText
        Label172.Location = New System.Drawing.Point(8, 84)
        Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(80, 18)
        Label172.TabIndex = 10
        Label172.Text = "最小值："
        '
        'TextBox_MAXVI23
        '
        TextBox_MAXVI23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MAXVI23.Location = New System.Drawing.Point(83, 35)
        TextBox_MAXVI23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MAXVI23.Name = "TextBox_MAXVI23"
        TextBox_MAXVI23.Size = New System.Drawing.Size(92, 27)
        TextBox_MAXVI23.TabIndex = 9
        TextBox_MAXVI23.Text = "0"
        TextBox_MAXVI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label173
        '
        Label173.AutoSize = True
        Label173.BackColor = System.Drawing.Color.Honeydew
        Label173.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label173.ForeColor = System.Drawing.SystemColors.ControlText
        Label173.Location = New System.Drawing.Point(8, 39)
        Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(80, 18)
        Label173.TabIndex = 8
        Label173.Text = "最大值："
        '
        'GroupBox_VI22
        '
        GroupBox_VI22.AccessibleDescription = ""
        GroupBox_VI22.Controls.Add(GroupBox27)
        GroupBox_VI22.Controls.Add(TextBox_AVGVI22)
        GroupBox_VI22.Controls.Add(Label136)
        GroupBox_VI22.Controls.Add(TextBox_MINVI22)
        GroupBox_VI22.Controls.Add(Label154)
        GroupBox_VI22.Controls.Add(TextBox_MAXVI22)
        GroupBox_VI22.Controls.Add(Label155)
        GroupBox_VI22.Location = New System.Drawing.Point(993, 372)
        GroupBox_VI22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI22.Name = "GroupBox_VI22"
        GroupBox_VI22.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI22.Size = New System.Drawing.Size(183, 176)
        GroupBox_VI22.TabIndex = 53
        GroupBox_VI22.TabStop = False
        GroupBox_VI22.Text = "22路:"
        GroupBox_VI22.Visible = False
        '
        'GroupBox27
        '
        GroupBox27.Controls.Add(TextBox40)
        GroupBox27.Controls.Add(Label54)
        GroupBox27.Controls.Add(TextBox41)
        GroupBox27.Controls.Add(Label55)
        GroupBox27.Controls.Add(TextBox42)
        GroupBox27.Controls.Add(Label135)
        GroupBox27.Location = New System.Drawing.Point(231, 0)
        GroupBox27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox27.Name = "GroupBox27"
        GroupBox27.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox27.Size = New System.Drawing.Size(223, 185)
        GroupBox27.TabIndex = 14
        GroupBox27.TabStop = False
        GroupBox27.Text = "A相电流"
        '
        'TextBox40
        '
        TextBox40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox40.Location = New System.Drawing.Point(96, 130)
        TextBox40.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox40.Name = "TextBox40"
        TextBox40.Size = New System.Drawing.Size(92, 27)
        TextBox40.TabIndex = 13
        TextBox40.Text = "0"
        TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.BackColor = System.Drawing.Color.MediumTurquoise
        Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label54.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label54.Location = New System.Drawing.Point(8, 131)
        Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(89, 20)
        Label54.TabIndex = 12
        Label54.Text = "平均值："
        '
        'TextBox41
        '
        TextBox41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox41.Location = New System.Drawing.Point(96, 81)
        TextBox41.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox41.Name = "TextBox41"
        TextBox41.Size = New System.Drawing.Size(92, 27)
        TextBox41.TabIndex = 11
        TextBox41.Text = "0"
        TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.BackColor = System.Drawing.Color.MediumTurquoise
        Label55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label55.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label55.Location = New System.Drawing.Point(8, 84)
        Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(89, 20)
        Label55.TabIndex = 10
        Label55.Text = "最小值："
        '
        'TextBox42
        '
        TextBox42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox42.Location = New System.Drawing.Point(96, 39)
        TextBox42.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox42.Name = "TextBox42"
        TextBox42.Size = New System.Drawing.Size(92, 27)
        TextBox42.TabIndex = 9
        TextBox42.Text = "0"
        TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.BackColor = System.Drawing.Color.MediumTurquoise
        Label135.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label135.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label135.Location = New System.Drawing.Point(8, 39)
        Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(89, 20)
        Label135.TabIndex = 8
        Label135.Text = "最大值："
        '
        'TextBox_AVGVI22
        '
        TextBox_AVGVI22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_AVGVI22.Location = New System.Drawing.Point(83, 129)
        TextBox_AVGVI22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_AVGVI22.Name = "TextBox_AVGVI22"
        TextBox_AVGVI22.Size = New System.Drawing.Size(92, 27)
        TextBox_AVGVI22.TabIndex = 13
        TextBox_AVGVI22.Text = "0"
        TextBox_AVGVI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.BackColor = System.Drawing.Color.Honeydew
        Label136.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Label136.Location = New System.Drawing.Point(8, 131)
        Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(80, 18)
        Label136.TabIndex = 12
        Label136.Text = "平均值："
        '
        'TextBox_MINVI22
        '
        TextBox_MINVI22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MINVI22.Location = New System.Drawing.Point(83, 80)
        TextBox_MINVI22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MINVI22.Name = "TextBox_MINVI22"
        TextBox_MINVI22.Size = New System.Drawing.Size(92, 27)
        TextBox_MINVI22.TabIndex = 11
        TextBox_MINVI22.Text = "0"
        TextBox_MINVI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.BackColor = System.Drawing.Color.Honeydew
        Label154.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Label154.Location = New System.Drawing.Point(8, 84)
        Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(80, 18)
        Label154.TabIndex = 10
        Label154.Text = "最小值："
        '
        'TextBox_MAXVI22
        '
        TextBox_MAXVI22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MAXVI22.Location = New System.Drawing.Point(83, 35)
        TextBox_MAXVI22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MAXVI22.Name = "TextBox_MAXVI22"
        TextBox_MAXVI22.Size = New System.Drawing.Size(92, 27)
        TextBox_MAXVI22.TabIndex = 9
        TextBox_MAXVI22.Text = "0"
        TextBox_MAXVI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.BackColor = System.Drawing.Color.Honeydew
        Label155.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Label155.Location = New System.Drawing.Point(8, 39)
        Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(80, 18)
        Label155.TabIndex = 8
        Label155.Text = "最大值："
        '
        'GroupBox_VI21
        '
        GroupBox_VI21.Controls.Add(GroupBox25)
        GroupBox_VI21.Controls.Add(TextBoX_AVGVI21)
        GroupBox_VI21.Controls.Add(Label51)
        GroupBox_VI21.Controls.Add(TextBox_MINVI21)
        GroupBox_VI21.Controls.Add(Label52)
        GroupBox_VI21.Controls.Add(TextBox_MAXVI21)
        GroupBox_VI21.Controls.Add(Label53)
        GroupBox_VI21.Location = New System.Drawing.Point(793, 370)
        GroupBox_VI21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI21.Name = "GroupBox_VI21"
        GroupBox_VI21.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI21.Size = New System.Drawing.Size(183, 176)
        GroupBox_VI21.TabIndex = 52
        GroupBox_VI21.TabStop = False
        GroupBox_VI21.Text = "21路:"
        GroupBox_VI21.Visible = False
        '
        'GroupBox25
        '
        GroupBox25.Controls.Add(TextBox34)
        GroupBox25.Controls.Add(Label48)
        GroupBox25.Controls.Add(TextBox35)
        GroupBox25.Controls.Add(Label49)
        GroupBox25.Controls.Add(TextBox36)
        GroupBox25.Controls.Add(Label50)
        GroupBox25.Location = New System.Drawing.Point(231, 0)
        GroupBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox25.Size = New System.Drawing.Size(223, 185)
        GroupBox25.TabIndex = 14
        GroupBox25.TabStop = False
        GroupBox25.Text = "A相电流"
        '
        'TextBox34
        '
        TextBox34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox34.Location = New System.Drawing.Point(96, 130)
        TextBox34.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox34.Name = "TextBox34"
        TextBox34.Size = New System.Drawing.Size(92, 27)
        TextBox34.TabIndex = 13
        TextBox34.Text = "0"
        TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.Color.MediumTurquoise
        Label48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label48.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label48.Location = New System.Drawing.Point(8, 131)
        Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(89, 20)
        Label48.TabIndex = 12
        Label48.Text = "平均值："
        '
        'TextBox35
        '
        TextBox35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox35.Location = New System.Drawing.Point(96, 81)
        TextBox35.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox35.Name = "TextBox35"
        TextBox35.Size = New System.Drawing.Size(92, 27)
        TextBox35.TabIndex = 11
        TextBox35.Text = "0"
        TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.BackColor = System.Drawing.Color.MediumTurquoise
        Label49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label49.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label49.Location = New System.Drawing.Point(8, 84)
        Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(89, 20)
        Label49.TabIndex = 10
        Label49.Text = "最小值："
        '
        'TextBox36
        '
        TextBox36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox36.Location = New System.Drawing.Point(96, 39)
        TextBox36.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox36.Name = "TextBox36"
        TextBox36.Size = New System.Drawing.Size(92, 27)
        TextBox36.TabIndex = 9
        TextBox36.Text = "0"
        TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.BackColor = System.Drawing.Color.MediumTurquoise
        Label50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label50.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label50.Location = New System.Drawing.Point(8, 39)
        Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(89, 20)
        Label50.TabIndex = 8
        Label50.Text = "最大值："
        '
        'TextBoX_AVGVI21
        '
        TextBoX_AVGVI21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBoX_AVGVI21.Location = New System.Drawing.Point(83, 129)
        TextBoX_AVGVI21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBoX_AVGVI21.Name = "TextBoX_AVGVI21"
        TextBoX_AVGVI21.Size = New System.Drawing.Size(92, 27)
        TextBoX_AVGVI21.TabIndex = 13
        TextBoX_AVGVI21.Text = "0"
        TextBoX_AVGVI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.BackColor = System.Drawing.Color.Honeydew
        Label51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Label51.Location = New System.Drawing.Point(8, 131)
        Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(80, 18)
        Label51.TabIndex = 12
        Label51.Text = "平均值："
        '
        'TextBox_MINVI21
        '
        TextBox_MINVI21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MINVI21.Location = New System.Drawing.Point(83, 80)
        TextBox_MINVI21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MINVI21.Name = "TextBox_MINVI21"
        TextBox_MINVI21.Size = New System.Drawing.Size(92, 27)
        TextBox_MINVI21.TabIndex = 11
        TextBox_MINVI21.Text = "0"
        TextBox_MINVI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.BackColor = System.Drawing.Color.Honeydew
        Label52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Label52.Location = New System.Drawing.Point(8, 84)
        Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(80, 18)
        Label52.TabIndex = 10
        Label52.Text = "最小值："
        '
        'TextBox_MAXVI21
        '
        TextBox_MAXVI21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MAXVI21.Location = New System.Drawing.Point(83, 35)
        TextBox_MAXVI21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MAXVI21.Name = "TextBox_MAXVI21"
        TextBox_MAXVI21.Size = New System.Drawing.Size(92, 27)
        TextBox_MAXVI21.TabIndex = 9
        TextBox_MAXVI21.Text = "0"
        TextBox_MAXVI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.BackColor = System.Drawing.Color.Honeydew
        Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Label53.Location = New System.Drawing.Point(8, 39)
        Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(80, 18)
        Label53.TabIndex = 8
        Label53.Text = "最大值："
        '
        'GroupBox_VI20
        '
        GroupBox_VI20.Controls.Add(GroupBox20)
        GroupBox_VI20.Controls.Add(TextBox_AVGVI20)
        GroupBox_VI20.Controls.Add(Label45)
        GroupBox_VI20.Controls.Add(TextBox_MINVI20)
        GroupBox_VI20.Controls.Add(Label46)
        GroupBox_VI20.Controls.Add(TextBox_MAXVI20)
        GroupBox_VI20.Controls.Add(Label47)
        GroupBox_VI20.Location = New System.Drawing.Point(597, 366)
        GroupBox_VI20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI20.Name = "GroupBox_VI20"
        GroupBox_VI20.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI20.Size = New System.Drawing.Size(183, 176)
        GroupBox_VI20.TabIndex = 51
        GroupBox_VI20.TabStop = False
        GroupBox_VI20.Text = "20路:"
        GroupBox_VI20.Visible = False
        '
        'GroupBox20
        '
        GroupBox20.Controls.Add(TextBox25)
        GroupBox20.Controls.Add(Label31)
        GroupBox20.Controls.Add(TextBox26)
        GroupBox20.Controls.Add(Label43)
        GroupBox20.Controls.Add(TextBox27)
        GroupBox20.Controls.Add(Label44)
        GroupBox20.Location = New System.Drawing.Point(231, 0)
        GroupBox20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox20.Name = "GroupBox20"
        GroupBox20.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox20.Size = New System.Drawing.Size(223, 185)
        GroupBox20.TabIndex = 14
        GroupBox20.TabStop = False
        GroupBox20.Text = "A相电流"
        '
        'TextBox25
        '
        TextBox25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox25.Location = New System.Drawing.Point(96, 130)
        TextBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox25.Name = "TextBox25"
        TextBox25.Size = New System.Drawing.Size(92, 27)
        TextBox25.TabIndex = 13
        TextBox25.Text = "0"
        TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.MediumTurquoise
        Label31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label31.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label31.Location = New System.Drawing.Point(8, 131)
        Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(89, 20)
        Label31.TabIndex = 12
        Label31.Text = "平均值："
        '
        'TextBox26
        '
        TextBox26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox26.Location = New System.Drawing.Point(96, 81)
        TextBox26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox26.Name = "TextBox26"
        TextBox26.Size = New System.Drawing.Size(92, 27)
        TextBox26.TabIndex = 11
        TextBox26.Text = "0"
        TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.BackColor = System.Drawing.Color.MediumTurquoise
        Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label43.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label43.Location = New System.Drawing.Point(8, 84)
        Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(89, 20)
        Label43.TabIndex = 10
        Label43.Text = "最小值："
        '
        'TextBox27
        '
        TextBox27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox27.Location = New System.Drawing.Point(96, 39)
        TextBox27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New System.Drawing.Size(92, 27)
        TextBox27.TabIndex = 9
        TextBox27.Text = "0"
        TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.Color.MediumTurquoise
        Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label44.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label44.Location = New System.Drawing.Point(8, 39)
        Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(89, 20)
        Label44.TabIndex = 8
        Label44.Text = "最大值："
        '
        'TextBox_AVGVI20
        '
        TextBox_AVGVI20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_AVGVI20.Location = New System.Drawing.Point(83, 129)
        TextBox_AVGVI20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_AVGVI20.Name = "TextBox_AVGVI20"
        TextBox_AVGVI20.Size = New System.Drawing.Size(92, 27)
        TextBox_AVGVI20.TabIndex = 13
        TextBox_AVGVI20.Text = "0"
        TextBox_AVGVI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.Honeydew
        Label45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Label45.Location = New System.Drawing.Point(8, 131)
        Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(80, 18)
        Label45.TabIndex = 12
        Label45.Text = "平均值："
        '
        'TextBox_MINVI20
        '
        TextBox_MINVI20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MINVI20.Location = New System.Drawing.Point(83, 80)
        TextBox_MINVI20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MINVI20.Name = "TextBox_MINVI20"
        TextBox_MINVI20.Size = New System.Drawing.Size(92, 27)
        TextBox_MINVI20.TabIndex = 11
        TextBox_MINVI20.Text = "0"
        TextBox_MINVI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.Color.Honeydew
        Label46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Label46.Location = New System.Drawing.Point(8, 84)
        Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(80, 18)
        Label46.TabIndex = 10
        Label46.Text = "最小值："
        '
        'TextBox_MAXVI20
        '
        TextBox_MAXVI20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MAXVI20.Location = New System.Drawing.Point(83, 35)
        TextBox_MAXVI20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MAXVI20.Name = "TextBox_MAXVI20"
        TextBox_MAXVI20.Size = New System.Drawing.Size(92, 27)
        TextBox_MAXVI20.TabIndex = 9
        TextBox_MAXVI20.Text = "0"
        TextBox_MAXVI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.BackColor = System.Drawing.Color.Honeydew
        Label47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Label47.Location = New System.Drawing.Point(8, 39)
        Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(80, 18)
        Label47.TabIndex = 8
        Label47.Text = "最大值："
        '
        'GroupBox_VI19
        '
        GroupBox_VI19.Controls.Add(GroupBox17)
        GroupBox_VI19.Controls.Add(TextBox_AVGVI19)
        GroupBox_VI19.Controls.Add(Label27)
        GroupBox_VI19.Controls.Add(TextBox_MINVI19)
        GroupBox_VI19.Controls.Add(Label28)
        GroupBox_VI19.Controls.Add(TextBox_MAXVI19)
        GroupBox_VI19.Controls.Add(Label30)
        GroupBox_VI19.Location = New System.Drawing.Point(399, 368)
        GroupBox_VI19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI19.Name = "GroupBox_VI19"
        GroupBox_VI19.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI19.Size = New System.Drawing.Size(183, 176)
        GroupBox_VI19.TabIndex = 50
        GroupBox_VI19.TabStop = False
        GroupBox_VI19.Text = "19路:"
        GroupBox_VI19.Visible = False
        '
        'GroupBox17
        '
        GroupBox17.Controls.Add(TextBox16)
        GroupBox17.Controls.Add(Label24)
        GroupBox17.Controls.Add(TextBox17)
        GroupBox17.Controls.Add(Label25)
        GroupBox17.Controls.Add(TextBox18)
        GroupBox17.Controls.Add(Label26)
        GroupBox17.Location = New System.Drawing.Point(231, 0)
        GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox17.Name = "GroupBox17"
        GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox17.Size = New System.Drawing.Size(223, 185)
        GroupBox17.TabIndex = 14
        GroupBox17.TabStop = False
        GroupBox17.Text = "A相电流"
        '
        'TextBox16
        '
        TextBox16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox16.Location = New System.Drawing.Point(96, 130)
        TextBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox16.Name = "TextBox16"
        TextBox16.Size = New System.Drawing.Size(92, 27)
        TextBox16.TabIndex = 13
        TextBox16.Text = "0"
        TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.MediumTurquoise
        Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label24.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label24.Location = New System.Drawing.Point(8, 131)
        Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(89, 20)
        Label24.TabIndex = 12
        Label24.Text = "平均值："
        '
        'TextBox17
        '
        TextBox17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox17.Location = New System.Drawing.Point(96, 81)
        TextBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox17.Name = "TextBox17"
        TextBox17.Size = New System.Drawing.Size(92, 27)
        TextBox17.TabIndex = 11
        TextBox17.Text = "0"
        TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.MediumTurquoise
        Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label25.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label25.Location = New System.Drawing.Point(8, 84)
        Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(89, 20)
        Label25.TabIndex = 10
        Label25.Text = "最小值："
        '
        'TextBox18
        '
        TextBox18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox18.Location = New System.Drawing.Point(96, 39)
        TextBox18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox18.Name = "TextBox18"
        TextBox18.Size = New System.Drawing.Size(92, 27)
        TextBox18.TabIndex = 9
        TextBox18.Text = "0"
        TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.MediumTurquoise
        Label26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label26.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label26.Location = New System.Drawing.Point(8, 39)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(89, 20)
        Label26.TabIndex = 8
        Label26.Text = "最大值："
        '
        'TextBox_AVGVI19
        '
        TextBox_AVGVI19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_AVGVI19.Location = New System.Drawing.Point(83, 129)
        TextBox_AVGVI19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_AVGVI19.Name = "TextBox_AVGVI19"
        TextBox_AVGVI19.Size = New System.Drawing.Size(92, 27)
        TextBox_AVGVI19.TabIndex = 13
        TextBox_AVGVI19.Text = "0"
        TextBox_AVGVI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Honeydew
        Label27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Label27.Location = New System.Drawing.Point(8, 131)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(80, 18)
        Label27.TabIndex = 12
        Label27.Text = "平均值："
        '
        'TextBox_MINVI19
        '
        TextBox_MINVI19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MINVI19.Location = New System.Drawing.Point(83, 80)
        TextBox_MINVI19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MINVI19.Name = "TextBox_MINVI19"
        TextBox_MINVI19.Size = New System.Drawing.Size(92, 27)
        TextBox_MINVI19.TabIndex = 11
        TextBox_MINVI19.Text = "0"
        TextBox_MINVI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Honeydew
        Label28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Label28.Location = New System.Drawing.Point(8, 84)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(80, 18)
        Label28.TabIndex = 10
        Label28.Text = "最小值："
        '
        'TextBox_MAXVI19
        '
        TextBox_MAXVI19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_MAXVI19.Location = New System.Drawing.Point(83, 35)
        TextBox_MAXVI19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_MAXVI19.Name = "TextBox_MAXVI19"
        TextBox_MAXVI19.Size = New System.Drawing.Size(92, 27)
        TextBox_MAXVI19.TabIndex = 9
        TextBox_MAXVI19.Text = "0"
        TextBox_MAXVI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Honeydew
        Label30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Label30.Location = New System.Drawing.Point(8, 39)
        Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(80, 18)
        Label30.TabIndex = 8
        Label30.Text = "最大值："
        '
        'GroupBox_VI18
        '
        GroupBox_VI18.Controls.Add(GroupBox13)
        GroupBox_VI18.Controls.Add(TextBox_AVGVI18)
        GroupBox_VI18.Controls.Add(Label21)
        GroupBox_VI18.Controls.Add(TextBox_MINVI18)
        GroupBox_VI18.Controls.Add(Label22)
        GroupBox_VI18.Controls.Add(TextBox_MAXVI18)
        GroupBox_VI18.Controls.Add(Label23)
        GroupBox_VI18.Location = New System.Drawing.Point(203, 366)
        GroupBox_VI18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI18.Name = "GroupBox_VI18"
        GroupBox_VI18.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox_VI18.Size = New System.Drawing.Size(183, 176)
        GroupBox_VI18.TabIndex = 49
        GroupBox_VI18.TabStop = False
        GroupBox_VI18.Text = "18路:"
        GroupBox_VI18.Visible = False
        '
        'GroupBox13
        '
        GroupBox13.Controls.Add(TextBox1)
        GroupBox13.Controls.Add(Label1)
        GroupBox13.Controls.Add(TextBox2)
        GroupBox13.Controls.Add(Label2)
        GroupBox13.Controls.Add(TextBox3)
        GroupBox13.Controls.Add(Label3)
        GroupBox13.Location = New System.Drawing.Point(231, 0)
        GroupBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox13.Size = New System.Drawing.Size(223, 185)
        GroupBox13.TabIndex = 14
        GroupBox13.TabStop = False
        GroupBox13.Text = "A相电流"
        '
        'TextBox1
        '
        TextBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox1.Location = New System.Drawing.Point(96, 130)
        TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(92, 27)
        TextBox1.TabIndex = 13
        TextBox1.Text = "0"
        TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.MediumTurquoise
        Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label1.Location = New System.Drawing.Point(8, 131)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(89, 20)
        Label1.TabIndex = 12
        Label1.Text = "平均值："
        '
        'TextBox2
        '
        TextBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox2.Location = New System.Drawing.Point(96, 81)
        TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New System.Drawing.Size(92, 27)
        TextBox2.TabIndex = 11
        TextBox2.Text = "0"
        TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.MediumTurquoise
        Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label2.Location = New System.Drawing.Point(8, 84)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(89, 20)
        Label2.TabIndex = 10
        Label2.Text = "最小值："
        '
        'TextBox3
        '
        TextBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox3.Location = New System.Drawing.Point(96, 39)
        TextBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New System.Drawing.Size(92, 27)
        TextBox3.TabIndex = 9
        TextBox3.Text = "0"
        TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.MediumTurquoise
        Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Label3.Location = New System.Drawing.Point(8, 39)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(89, 20)
        Label3.TabIndex = 8
        Label3.Text = "最大值："
        '
        'TextBox_AVGVI18
        '
        TextBox_AVGVI18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_AVGVI18.Location = New System.Drawing.Point(83, 129)
        TextBox_AVGVI18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_AVGVI18.Name = "TextBox_AVGVI18"
        TextBox_AVGVI18.Size = New System.Drawing.Size(92, 27)
        TextBox_AVGVI18.TabIndex = 13
        TextBox_AVGVI18.Text = "0"
        TextBox_AVGVI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Honeydew
        Label21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label21.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
