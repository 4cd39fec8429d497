Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Text 'encoding模块
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Data.OleDb

Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(6, 105)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 14)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "平均值："
        '
        'TextBox_minvi14
        '
        Me.TextBox_minvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi14.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi14.Name = "TextBox_minvi14"
        Me.TextBox_minvi14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi14.TabIndex = 11
        Me.TextBox_minvi14.Text = "0"
        Me.TextBox_minvi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Honeydew
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(6, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(63, 14)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "最小值："
        '
        'TextBox_maxvi14
        '
        Me.TextBox_maxvi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi14.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi14.Name = "TextBox_maxvi14"
        Me.TextBox_maxvi14.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi14.TabIndex = 9
        Me.TextBox_maxvi14.Text = "0"
        Me.TextBox_maxvi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Honeydew
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(6, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(63, 14)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "最大值："
        '
        'GroupBox_VI4
        '
        Me.GroupBox_VI4.Controls.Add(Me.TextBox_avgvi4)
        Me.GroupBox_VI4.Controls.Add(Me.Label42)
        Me.GroupBox_VI4.Controls.Add(Me.TextBox_minvi4)
        Me.GroupBox_VI4.Controls.Add(Me.Label56)
        Me.GroupBox_VI4.Controls.Add(Me.TextBox_maxvi4)
        Me.GroupBox_VI4.Controls.Add(Me.Label57)
        Me.GroupBox_VI4.Location = New System.Drawing.Point(443, 7)
        Me.GroupBox_VI4.Name = "GroupBox_VI4"
        Me.GroupBox_VI4.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_VI4.TabIndex = 33
        Me.GroupBox_VI4.TabStop = False
        Me.GroupBox_VI4.Text = "4路:"
        Me.GroupBox_VI4.Visible = False
        '
        'TextBox_avgvi4
        '
        Me.TextBox_avgvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi4.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi4.Name = "TextBox_avgvi4"
        Me.TextBox_avgvi4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi4.TabIndex = 13
        Me.TextBox_avgvi4.Text = "0"
        Me.TextBox_avgvi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Honeydew
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 105)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 14)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "平均值："
        '
        'TextBox_minvi4
        '
        Me.TextBox_minvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi4.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi4.Name = "TextBox_minvi4"
        Me.TextBox_minvi4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi4.TabIndex = 11
        Me.TextBox_minvi4.Text = "0"
        Me.TextBox_minvi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Honeydew
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "最小值："
        '
        'TextBox_maxvi4
        '
        Me.TextBox_maxvi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi4.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi4.Name = "TextBox_maxvi4"
        Me.TextBox_maxvi4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi4.TabIndex = 9
        Me.TextBox_maxvi4.Text = "0"
        Me.TextBox_maxvi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Honeydew
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 31)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "最大值："
        '
        'GroupBox_VI13
        '
        Me.GroupBox_VI13.Controls.Add(Me.TextBox_avgvi13)
        Me.GroupBox_VI13.Controls.Add(Me.Label79)
        Me.GroupBox_VI13.Controls.Add(Me.TextBox_minvi13)
        Me.GroupBox_VI13.Controls.Add(Me.Label80)
        Me.GroupBox_VI13.Controls.Add(Me.TextBox_maxvi13)
        Me.GroupBox_VI13.Controls.Add(Me.Label81)
        Me.GroupBox_VI13.Location = New System.Drawing.Point(595, 148)
        Me.GroupBox_VI13.Name = "GroupBox_VI13"
        Me.GroupBox_VI13.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_VI13.TabIndex = 38
        Me.GroupBox_VI13.TabStop = False
        Me.GroupBox_VI13.Text = "13路:"
        Me.GroupBox_VI13.Visible = False
        '
        'TextBox_avgvi13
        '
        Me.TextBox_avgvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi13.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi13.Name = "TextBox_avgvi13"
        Me.TextBox_avgvi13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi13.TabIndex = 13
        Me.TextBox_avgvi13.Text = "0"
        Me.TextBox_avgvi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Honeydew
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 105)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 14)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "平均值："
        '
        'TextBox_minvi13
        '
        Me.TextBox_minvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi13.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi13.Name = "TextBox_minvi13"
        Me.TextBox_minvi13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi13.TabIndex = 11
        Me.TextBox_minvi13.Text = "0"
        Me.TextBox_minvi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Honeydew
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 67)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 14)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "最小值："
        '
        'TextBox_maxvi13
        '
        Me.TextBox_maxvi13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi13.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi13.Name = "TextBox_maxvi13"
        Me.TextBox_maxvi13.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi13.TabIndex = 9
        Me.TextBox_maxvi13.Text = "0"
        Me.TextBox_maxvi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Honeydew
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 31)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(63, 14)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "最大值："
        '
        'GroupBox_VI3
        '
        Me.GroupBox_VI3.Controls.Add(Me.TextBox_avgvi3)
        Me.GroupBox_VI3.Controls.Add(Me.Label15)
        Me.GroupBox_VI3.Controls.Add(Me.TextBox_minvi3)
        Me.GroupBox_VI3.Controls.Add(Me.Label16)
        Me.GroupBox_VI3.Controls.Add(Me.TextBox_maxvi3)
        Me.GroupBox_VI3.Controls.Add(Me.Label17)
        Me.GroupBox_VI3.Location = New System.Drawing.Point(294, 7)
        Me.GroupBox_VI3.Name = "GroupBox_VI3"
        Me.GroupBox_VI3.Size = New System.Drawing.Size(136, 136)
        Me.GroupBox_VI3.TabIndex = 32
        Me.GroupBox_VI3.TabStop = False
        Me.GroupBox_VI3.Text = "3路:"
        Me.GroupBox_VI3.Visible = False
        '
        'TextBox_avgvi3
        '
        Me.TextBox_avgvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi3.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi3.Name = "TextBox_avgvi3"
        Me.TextBox_avgvi3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi3.TabIndex = 13
        Me.TextBox_avgvi3.Text = "0"
        Me.TextBox_avgvi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Honeydew
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "平均值："
        '
        'TextBox_minvi3
        '
        Me.TextBox_minvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi3.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi3.Name = "TextBox_minvi3"
        Me.TextBox_minvi3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi3.TabIndex = 11
        Me.TextBox_minvi3.Text = "0"
        Me.TextBox_minvi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Honeydew
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "最小值："
        '
        'TextBox_maxvi3
        '
        Me.TextBox_maxvi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi3.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi3.Name = "TextBox_maxvi3"
        Me.TextBox_maxvi3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi3.TabIndex = 9
        Me.TextBox_maxvi3.Text = "0"
        Me.TextBox_maxvi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Honeydew
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(6, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "最大值："
        '
        'Button_clr_zero
        '
        Me.Button_clr_zero.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_clr_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_clr_zero.Location = New System.Drawing.Point(1022, 503)
        Me.Button_clr_zero.Name = "Button_clr_zero"
        Me.Button_clr_zero.Size = New System.Drawing.Size(139, 23)
        Me.Button_clr_zero.TabIndex = 34
        Me.Button_clr_zero.Text = "清零所有数据"
        Me.Button_clr_zero.UseVisualStyleBackColor = False
        '
        'GroupBox_VI2
        '
        Me.GroupBox_VI2.Controls.Add(Me.GroupBox5)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_avgvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label9)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_minvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label10)
        Me.GroupBox_VI2.Controls.Add(Me.TextBox_maxvi2)
        Me.GroupBox_VI2.Controls.Add(Me.Label11)
        Me.GroupBox_VI2.Location = New System.Drawing.Point(149, 7)
        Me.GroupBox_VI2.Name = "GroupBox_VI2"
        Me.GroupBox_VI2.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_VI2.TabIndex = 31
        Me.GroupBox_VI2.TabStop = False
        Me.GroupBox_VI2.Text = "2路:"
        Me.GroupBox_VI2.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.TextBox9)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "A相电流"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(72, 104)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Location = New System.Drawing.Point(6, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "平均值："
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(72, 65)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Location = New System.Drawing.Point(6, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "最小值："
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(72, 31)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 23)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(6, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "最大值："
        '
        'TextBox_avgvi2
        '
        Me.TextBox_avgvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi2.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_avgvi2.Name = "TextBox_avgvi2"
        Me.TextBox_avgvi2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi2.TabIndex = 13
        Me.TextBox_avgvi2.Text = "0"
        Me.TextBox_avgvi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Honeydew
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "平均值："
        '
        'TextBox_minvi2
        '
        Me.TextBox_minvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi2.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvi2.Name = "TextBox_minvi2"
        Me.TextBox_minvi2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi2.TabIndex = 11
        Me.TextBox_minvi2.Text = "0"
        Me.TextBox_minvi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Honeydew
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "最小值："
        '
        'TextBox_maxvi2
        '
        Me.TextBox_maxvi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi2.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvi2.Name = "TextBox_maxvi2"
        Me.TextBox_maxvi2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi2.TabIndex = 9
        Me.TextBox_maxvi2.Text = "0"
        Me.TextBox_maxvi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Honeydew
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 14)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "最大值："
        '
        'GroupBox_VI1
        '
        Me.GroupBox_VI1.Controls.Add(Me.TextBox_avgvi1)
        Me.GroupBox_VI1.Controls.Add(Me.Label8)
        Me.GroupBox_VI1.Controls.Add(Me.TextBox_minvi1)
        Me.GroupBox_VI1.Controls.Add(Me.Label7)
        Me.GroupBox_VI1.Controls.Add(Me.TextBox_maxvi1)
        Me.GroupBox_VI1.Controls.Add(Me.Label6)
        Me.GroupBox_VI1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox_VI1.Name = "GroupBox_VI1"
        Me.GroupBox_VI1.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_VI1.TabIndex = 30
        Me.GroupBox_VI1.TabStop = False
        Me.GroupBox_VI1.Text = "1路:"
        Me.GroupBox_VI1.Visible = False
        '
        'TextBox_avgvi1
        '
        Me.TextBox_avgvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvi1.Location = New System.Drawing.Point(60, 103)
        Me.TextBox_avgvi1.Name = "TextBox_avgvi1"
        Me.TextBox_avgvi1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvi1.TabIndex = 13
        Me.TextBox_avgvi1.Text = "0"
        Me.TextBox_avgvi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Honeydew
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "平均值："
        '
        'TextBox_minvi1
        '
        Me.TextBox_minvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvi1.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvi1.Name = "TextBox_minvi1"
        Me.TextBox_minvi1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvi1.TabIndex = 11
        Me.TextBox_minvi1.Text = "0"
        Me.TextBox_minvi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Honeydew
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "最小值："
        '
        'TextBox_maxvi1
        '
        Me.TextBox_maxvi1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvi1.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvi1.Name = "TextBox_maxvi1"
        Me.TextBox_maxvi1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvi1.TabIndex = 9
        Me.TextBox_maxvi1.Text = "0"
        Me.TextBox_maxvi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Honeydew
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "最大值："
        '
        'TabPage_show
        '
        Me.TabPage_show.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_show.Controls.Add(Me.Button_fbl)
        Me.TabPage_show.Controls.Add(Me.TextBox_fbl)
        Me.TabPage_show.Controls.Add(Me.Label103)
        Me.TabPage_show.Controls.Add(Me.Button_init)
        Me.TabPage_show.Controls.Add(Me.Button3)
        Me.TabPage_show.Controls.Add(Me.Button_CUT_ZERO)
        Me.TabPage_show.Controls.Add(Me.TextBox_i_channl)
        Me.TabPage_show.Controls.Add(Me.Label_i_channl)
        Me.TabPage_show.Controls.Add(Me.TextBox_v_channl)
        Me.TabPage_show.Controls.Add(Me.Label_v_channl)
        Me.TabPage_show.Controls.Add(Me.Button5)
        Me.TabPage_show.Controls.Add(Me.Button6)
        Me.TabPage_show.Controls.Add(Me.Button_IP_INIT)
        Me.TabPage_show.Controls.Add(Me.Button2)
        Me.TabPage_show.Controls.Add(Me.Button_phase)
        Me.TabPage_show.Controls.Add(Me.GroupBox11)
        Me.TabPage_show.Controls.Add(Me.Label_irange)
        Me.TabPage_show.Controls.Add(Me.TextBox_irange)
        Me.TabPage_show.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage_show.Controls.Add(Me.TextBox_vrange)
        Me.TabPage_show.Controls.Add(Me.GroupBox_ALL)
        Me.TabPage_show.Controls.Add(Me.GroupBox_C)
        Me.TabPage_show.Controls.Add(Me.GroupBox_B)
        Me.TabPage_show.Controls.Add(Me.GroupBox_A)
        Me.TabPage_show.Controls.Add(Me.GroupBox_display)
        Me.TabPage_show.Controls.Add(Me.Button4)
        Me.TabPage_show.Controls.Add(Me.GroupBox2)
        Me.TabPage_show.Controls.Add(Me.Label_vrange)
        Me.TabPage_show.Controls.Add(Me.Button_hand_cal)
        Me.TabPage_show.Controls.Add(Me.Button_max)
        Me.TabPage_show.Controls.Add(Me.Button_zero)
        Me.TabPage_show.Controls.Add(Me.Button1)
        Me.TabPage_show.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage_show.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_show.Name = "TabPage_show"
        Me.TabPage_show.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_show.Size = New System.Drawing.Size(1183, 558)
        Me.TabPage_show.TabIndex = 0
        Me.TabPage_show.Text = "显示"
        '
        'Button_fbl
        '
        Me.Button_fbl.BackColor = System.Drawing.Color.Honeydew
        Me.Button_fbl.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_fbl.Location = New System.Drawing.Point(365, 398)
        Me.Button_fbl.Name = "Button_fbl"
        Me.Button_fbl.Size = New System.Drawing.Size(96, 23)
        Me.Button_fbl.TabIndex = 59
        Me.Button_fbl.Text = "分辨率设置"
        Me.Button_fbl.UseVisualStyleBackColor = False
        '
        'TextBox_fbl
        '
        Me.TextBox_fbl.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_fbl.Location = New System.Drawing.Point(391, 249)
        Me.TextBox_fbl.Name = "TextBox_fbl"
        Me.TextBox_fbl.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_fbl.TabIndex = 56
        Me.TextBox_fbl.Text = "10000"
        Me.TextBox_fbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_fbl.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Honeydew
        Me.Label103.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label103.Location = New System.Drawing.Point(324, 253)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(72, 16)
        Me.Label103.TabIndex = 57
        Me.Label103.Text = "分辨率："
        Me.Label103.Visible = False
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(560, 311)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(106, 23)
        Me.Button_init.TabIndex = 54
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Honeydew
        Me.Button3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(586, 359)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 23)
        Me.Button3.TabIndex = 53
        Me.Button3.Text = "4倍放大"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button_CUT_ZERO
        '
        Me.Button_CUT_ZERO.BackColor = System.Drawing.Color.Honeydew
        Me.Button_CUT_ZERO.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_CUT_ZERO.Location = New System.Drawing.Point(217, 250)
        Me.Button_CUT_ZERO.Name = "Button_CUT_ZERO"
        Me.Button_CUT_ZERO.Size = New System.Drawing.Size(96, 23)
        Me.Button_CUT_ZERO.TabIndex = 50
        Me.Button_CUT_ZERO.Text = "零点屏蔽"
        Me.Button_CUT_ZERO.UseVisualStyleBackColor = False
        '
        'TextBox_i_channl
        '
        Me.TextBox_i_channl.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_i_channl.Location = New System.Drawing.Point(496, 214)
        Me.TextBox_i_channl.Name = "TextBox_i_channl"
        Me.TextBox_i_channl.Size = New System.Drawing.Size(38, 23)
        Me.TextBox_i_channl.TabIndex = 51
        Me.TextBox_i_channl.Text = "1"
        Me.TextBox_i_channl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_i_channl.Visible = False
        '
        'Label_i_channl
        '
        Me.Label_i_channl.AutoSize = True
        Me.Label_i_channl.BackColor = System.Drawing.Color.Honeydew
        Me.Label_i_channl.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_i_channl.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_i_channl.Location = New System.Drawing.Point(415, 218)
        Me.Label_i_channl.Name = "Label_i_channl"
        Me.Label_i_channl.Size = New System.Drawing.Size(88, 16)
        Me.Label_i_channl.TabIndex = 52
        Me.Label_i_channl.Text = "电流通道："
        Me.Label_i_channl.Visible = False
        '
        'TextBox_v_channl
        '
        Me.TextBox_v_channl.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_v_channl.Location = New System.Drawing.Point(365, 214)
        Me.TextBox_v_channl.Name = "TextBox_v_channl"
        Me.TextBox_v_channl.Size = New System.Drawing.Size(38, 23)
        Me.TextBox_v_channl.TabIndex = 49
        Me.TextBox_v_channl.Text = "1"
        Me.TextBox_v_channl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_v_channl.Visible = False
        '
        'Label_v_channl
        '
        Me.Label_v_channl.AutoSize = True
        Me.Label_v_channl.BackColor = System.Drawing.Color.Honeydew
        Me.Label_v_channl.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_v_channl.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_v_channl.Location = New System.Drawing.Point(282, 218)
        Me.Label_v_channl.Name = "Label_v_channl"
        Me.Label_v_channl.Size = New System.Drawing.Size(88, 16)
        Me.Label_v_channl.TabIndex = 50
        Me.Label_v_channl.Text = "电压通道："
        Me.Label_v_channl.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Honeydew
        Me.Button5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(472, 359)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(91, 23)
        Me.Button5.TabIndex = 48
        Me.Button5.Text = "2倍放大"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Honeydew
        Me.Button6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(365, 359)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 23)
        Me.Button6.TabIndex = 47
        Me.Button6.Text = "1倍放大"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button_IP_INIT
        '
        Me.Button_IP_INIT.BackColor = System.Drawing.Color.Honeydew
        Me.Button_IP_INIT.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_IP_INIT.Location = New System.Drawing.Point(725, 359)
        Me.Button_IP_INIT.Name = "Button_IP_INIT"
        Me.Button_IP_INIT.Size = New System.Drawing.Size(128, 25)
        Me.Button_IP_INIT.TabIndex = 46
        Me.Button_IP_INIT.Text = "IP地址初始化"
        Me.Button_IP_INIT.UseVisualStyleBackColor = False
        Me.Button_IP_INIT.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Honeydew
        Me.Button2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(343, 311)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 23)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "温度输入校准"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button_phase
        '
        Me.Button_phase.BackColor = System.Drawing.Color.Honeydew
        Me.Button_phase.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_phase.Location = New System.Drawing.Point(865, 267)
        Me.Button_phase.Name = "Button_phase"
        Me.Button_phase.Size = New System.Drawing.Size(105, 23)
        Me.Button_phase.TabIndex = 34
        Me.Button_phase.Text = "相位校准"
        Me.Button_phase.UseVisualStyleBackColor = False
        Me.Button_phase.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label_vi29)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi29)
        Me.GroupBox11.Controls.Add(Me.Label_vi24)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi24)
        Me.GroupBox11.Controls.Add(Me.Label_vi19)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi19)
        Me.GroupBox11.Controls.Add(Me.Label_vi14)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi14)
        Me.GroupBox11.Controls.Add(Me.Label_vi4)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi4)
        Me.GroupBox11.Controls.Add(Me.Label_vi9)
        Me.GroupBox11.Controls.Add(Me.TextBox_vi9)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Location = New System.Drawing.Point(505, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(147, 196)
        Me.GroupBox11.TabIndex = 43
        Me.GroupBox11.TabStop = False
        '
        'Label_vi29
        '
        Me.Label_vi29.AutoSize = True
        Me.Label_vi29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi29.Location = New System.Drawing.Point(6, 165)
        Me.Label_vi29.Name = "Label_vi29"
        Me.Label_vi29.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi29.TabIndex = 29
        Me.Label_vi29.Text = "29："
        Me.Label_vi29.Visible = False
        '
        'TextBox_vi29
        '
        Me.TextBox_vi29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi29.Location = New System.Drawing.Point(55, 165)
        Me.TextBox_vi29.Name = "TextBox_vi29"
        Me.TextBox_vi29.Size = New System.Drawing.Size(81, 23)
        Me.TextBox_vi29.TabIndex = 30
        Me.TextBox_vi29.Text = "0"
        Me.TextBox_vi29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi29.Visible = False
        '
        'Label_vi24
        '
        Me.Label_vi24.AutoSize = True
        Me.Label_vi24.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi24.Location = New System.Drawing.Point(6, 137)
        Me.Label_vi24.Name = "Label_vi24"
        Me.Label_vi24.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi24.TabIndex = 27
        Me.Label_vi24.Text = "24："
        Me.Label_vi24.Visible = False
        '
        'TextBox_vi24
        '
        Me.TextBox_vi24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi24.Location = New System.Drawing.Point(55, 138)
        Me.TextBox_vi24.Name = "TextBox_vi24"
        Me.TextBox_vi24.Size = New System.Drawing.Size(81, 23)
        Me.TextBox_vi24.TabIndex = 28
        Me.TextBox_vi24.Text = "0"
        Me.TextBox_vi24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi24.Visible = False
        '
        'Label_vi19
        '
        Me.Label_vi19.AutoSize = True
        Me.Label_vi19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi19.Location = New System.Drawing.Point(6, 108)
        Me.Label_vi19.Name = "Label_vi19"
        Me.Label_vi19.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi19.TabIndex = 25
        Me.Label_vi19.Text = "19："
        Me.Label_vi19.Visible = False
        '
        'TextBox_vi19
        '
        Me.TextBox_vi19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi19.Location = New System.Drawing.Point(55, 108)
        Me.TextBox_vi19.Name = "TextBox_vi19"
        Me.TextBox_vi19.Size = New System.Drawing.Size(81, 23)
        Me.TextBox_vi19.TabIndex = 26
        Me.TextBox_vi19.Text = "0"
        Me.TextBox_vi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi19.Visible = False
        '
        'Label_vi14
        '
        Me.Label_vi14.AutoSize = True
        Me.Label_vi14.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi14.Location = New System.Drawing.Point(6, 76)
        Me.Label_vi14.Name = "Label_vi14"
        Me.Label_vi14.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi14.TabIndex = 23
        Me.Label_vi14.Text = "14："
        Me.Label_vi14.Visible = False
        '
        'TextBox_vi14
        '
        Me.TextBox_vi14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi14.Location = New System.Drawing.Point(55, 77)
        Me.TextBox_vi14.Name = "TextBox_vi14"
        Me.TextBox_vi14.Size = New System.Drawing.Size(81, 23)
        Me.TextBox_vi14.TabIndex = 24
        Me.TextBox_vi14.Text = "0"
        Me.TextBox_vi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi14.Visible = False
        '
        'Label_vi4
        '
        Me.Label_vi4.AutoSize = True
        Me.Label_vi4.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi4.Location = New System.Drawing.Point(5, 17)
        Me.Label_vi4.Name = "Label_vi4"
        Me.Label_vi4.Size = New System.Drawing.Size(24, 16)
        Me.Label_vi4.TabIndex = 7
        Me.Label_vi4.Text = "4:"
        '
        'TextBox_vi4
        '
        Me.TextBox_vi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi4.Location = New System.Drawing.Point(55, 17)
        Me.TextBox_vi4.Name = "TextBox_vi4"
        Me.TextBox_vi4.Size = New System.Drawing.Size(81, 23)
        Me.TextBox_vi4.TabIndex = 8
        Me.TextBox_vi4.Text = "0"
        Me.TextBox_vi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_vi9
        '
        Me.Label_vi9.AutoSize = True
        Me.Label_vi9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi9.Location = New System.Drawing.Point(6, 44)
        Me.Label_vi9.Name = "Label_vi9"
        Me.Label_vi9.Size = New System.Drawing.Size(32, 16)
        Me.Label_vi9.TabIndex = 21
        Me.Label_vi9.Text = "9："
        Me.Label_vi9.Visible = False
        '
        'TextBox_vi9
        '
        Me.TextBox_vi9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi9.Location = New System.Drawing.Point(55, 44)
        Me.TextBox_vi9.Name = "TextBox_vi9"
        Me.TextBox_vi9.Size = New System.Drawing.Size(81, 23)
        Me.TextBox_vi9.TabIndex = 22
        Me.TextBox_vi9.Text = "0"
        Me.TextBox_vi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi9.Visible = False
        '
        'Label_irange
        '
        Me.Label_irange.AutoSize = True
        Me.Label_irange.BackColor = System.Drawing.Color.Honeydew
        Me.Label_irange.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_irange.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_irange.Location = New System.Drawing.Point(131, 218)
        Me.Label_irange.Name = "Label_irange"
        Me.Label_irange.Size = New System.Drawing.Size(88, 16)
        Me.Label_irange.TabIndex = 33
        Me.Label_irange.Text = "电流量程："
        Me.Label_irange.Visible = False
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(220, 214)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1000"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_irange.Visible = False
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
        Me.TextBox_vrange.Location = New System.Drawing.Point(78, 214)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(53, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1000"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vrange.Visible = False
        '
        'GroupBox_ALL
        '
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi25)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi25)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi20)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi30)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi20)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi30)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi15)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi15)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi10)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi10)
        Me.GroupBox_ALL.Controls.Add(Me.Label_vi5)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_vi5)
        Me.GroupBox_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_ALL.Location = New System.Drawing.Point(672, 1)
        Me.GroupBox_ALL.Name = "GroupBox_ALL"
        Me.GroupBox_ALL.Size = New System.Drawing.Size(155, 196)
        Me.GroupBox_ALL.TabIndex = 31
        Me.GroupBox_ALL.TabStop = False
        '
        'Label_vi25
        '
        Me.Label_vi25.AutoSize = True
        Me.Label_vi25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi25.Location = New System.Drawing.Point(6, 140)
        Me.Label_vi25.Name = "Label_vi25"
        Me.Label_vi25.Size = New System.Drawing.Size(40, 16)
        Me.Label_vi25.TabIndex = 31
        Me.Label_vi25.Text = "25："
        Me.Label_vi25.Visible = False
        '
        'TextBox_vi25
        '
        Me.TextBox_vi25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vi25.Location = New System.Drawing.Point(53, 139)
        Me.TextBox_vi25.Name = "TextBox_vi25"
        Me.TextBox_vi25.Size = New System.Drawing.Size(83, 23)
        Me.TextBox_vi25.TabIndex = 32
        Me.TextBox_vi25.Text = "0"
        Me.TextBox_vi25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vi25.Visible = False
        '
        'Label_vi20
        '
        Me.Label_vi20.AutoSize = True
        Me.Label_vi20.BackColor = System.Drawing.Color.Honeydew
        Me.Label_vi20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_vi20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_vi20.Location = New System.Drawing.Point(6, 110)
        Me.Label_vi20.Name = "Label_vi20"
    End Sub

End Class
