Partial Class HP08
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HP08))
        Me.Label103.Location = New System.Drawing.Point(4, 42)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(23, 15)
        Me.Label103.TabIndex = 11
        Me.Label103.Text = "V2"
        Me.TextBox_V2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V2.Location = New System.Drawing.Point(33, 39)
        Me.TextBox_V2.Name = "TextBox_V2"
        Me.TextBox_V2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V2.TabIndex = 10
        Me.TextBox_V2.Text = "0"
        Me.TextBox_V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(4, 16)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 15)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "V1"
        Me.TextBox_V1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_V1.Location = New System.Drawing.Point(33, 14)
        Me.TextBox_V1.Name = "TextBox_V1"
        Me.TextBox_V1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_V1.TabIndex = 8
        Me.TextBox_V1.Text = "0"
        Me.TextBox_V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(427, 231)
        Me.GroupBox_display.Name = "GroupBox_display"
        Me.GroupBox_display.Size = New System.Drawing.Size(83, 61)
        Me.GroupBox_display.TabIndex = 27
        Me.GroupBox_display.TabStop = False
        Me.GroupBox_display.Text = "显示"
        Me.RadioButton_dt.AutoSize = True
        Me.RadioButton_dt.Checked = True
        Me.RadioButton_dt.Location = New System.Drawing.Point(16, 39)
        Me.RadioButton_dt.Name = "RadioButton_dt"
        Me.RadioButton_dt.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_dt.TabIndex = 23
        Me.RadioButton_dt.TabStop = True
        Me.RadioButton_dt.Text = "动态"
        Me.RadioButton_dt.UseVisualStyleBackColor = True
        Me.RadioButton_jt.AutoSize = True
        Me.RadioButton_jt.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton_jt.Name = "RadioButton_jt"
        Me.RadioButton_jt.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_jt.TabIndex = 22
        Me.RadioButton_jt.Text = "静态"
        Me.RadioButton_jt.UseVisualStyleBackColor = True
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(606, 353)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(516, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 61)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "发送周期："
        Me.GroupBox2.Visible = False
        Me.CheckBox_sendtime.AutoSize = True
        Me.CheckBox_sendtime.Location = New System.Drawing.Point(11, 33)
        Me.CheckBox_sendtime.Name = "CheckBox_sendtime"
        Me.CheckBox_sendtime.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sendtime.TabIndex = 28
        Me.CheckBox_sendtime.UseVisualStyleBackColor = True
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(96, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 25)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(54, 26)
        Me.TextBox_sendtime.TabIndex = 25
        Me.TextBox_sendtime.Text = "200"
        Me.TextBox_sendtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(9, 241)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        Me.Button_init.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(360, 398)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(106, 23)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        Me.Button_hand_cal.BackColor = System.Drawing.Color.Honeydew
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(755, 378)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(86, 23)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        Me.Button_hand_cal.Visible = False
        Me.Button_max.BackColor = System.Drawing.Color.Honeydew
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(119, 311)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(105, 23)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        Me.Button_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(6, 312)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(86, 23)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点"
        Me.Button_zero.UseVisualStyleBackColor = False
        Me.Button1.BackColor = System.Drawing.Color.Honeydew
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(17, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 25)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        Me.TabControl1.Controls.Add(Me.TabPage_show)
        Me.TabControl1.Controls.Add(Me.TabPage_F)
        Me.TabControl1.Controls.Add(Me.TabPage_maxmin)
        Me.TabControl1.Controls.Add(Me.TabPage_com)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 588)
        Me.TabControl1.TabIndex = 21
        Me.TabPage_F.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_F.Controls.Add(Me.GroupBox18)
        Me.TabPage_F.Controls.Add(Me.GroupBox15)
        Me.TabPage_F.Controls.Add(Me.GroupBox1)
        Me.TabPage_F.Controls.Add(Me.GroupBox12)
        Me.TabPage_F.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_F.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_F.Name = "TabPage_F"
        Me.TabPage_F.Size = New System.Drawing.Size(933, 558)
        Me.TabPage_F.TabIndex = 3
        Me.TabPage_F.Text = "功率因素、频率"
        Me.GroupBox18.Controls.Add(Me.Label198)
        Me.GroupBox18.Controls.Add(Me.TextBox_F8)
        Me.GroupBox18.Controls.Add(Me.Label199)
        Me.GroupBox18.Controls.Add(Me.TextBox_F7)
        Me.GroupBox18.Controls.Add(Me.Label200)
        Me.GroupBox18.Controls.Add(Me.TextBox_F6)
        Me.GroupBox18.Controls.Add(Me.Label201)
        Me.GroupBox18.Controls.Add(Me.TextBox_F5)
        Me.GroupBox18.Controls.Add(Me.Label202)
        Me.GroupBox18.Controls.Add(Me.TextBox_F4)
        Me.GroupBox18.Controls.Add(Me.Label203)
        Me.GroupBox18.Controls.Add(Me.TextBox_F3)
        Me.GroupBox18.Controls.Add(Me.Label204)
        Me.GroupBox18.Controls.Add(Me.TextBox_F2)
        Me.GroupBox18.Controls.Add(Me.Label205)
        Me.GroupBox18.Controls.Add(Me.TextBox_F1)
        Me.GroupBox18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox18.Location = New System.Drawing.Point(421, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(118, 246)
        Me.GroupBox18.TabIndex = 57
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "频率"
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(4, 221)
        Me.Label198.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(16, 16)
        Me.Label198.TabIndex = 23
        Me.Label198.Text = "8"
        Me.TextBox_F8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F8.Location = New System.Drawing.Point(38, 218)
        Me.TextBox_F8.Name = "TextBox_F8"
        Me.TextBox_F8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F8.TabIndex = 22
        Me.TextBox_F8.Text = "0"
        Me.TextBox_F8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(4, 191)
        Me.Label199.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(16, 16)
        Me.Label199.TabIndex = 21
        Me.Label199.Text = "7"
        Me.TextBox_F7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F7.Location = New System.Drawing.Point(38, 189)
        Me.TextBox_F7.Name = "TextBox_F7"
        Me.TextBox_F7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F7.TabIndex = 20
        Me.TextBox_F7.Text = "0"
        Me.TextBox_F7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(3, 164)
        Me.Label200.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(16, 16)
        Me.Label200.TabIndex = 19
        Me.Label200.Text = "6"
        Me.TextBox_F6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F6.Location = New System.Drawing.Point(38, 161)
        Me.TextBox_F6.Name = "TextBox_F6"
        Me.TextBox_F6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F6.TabIndex = 18
        Me.TextBox_F6.Text = "0"
        Me.TextBox_F6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(4, 136)
        Me.Label201.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(16, 16)
        Me.Label201.TabIndex = 17
        Me.Label201.Text = "5"
        Me.TextBox_F5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F5.Location = New System.Drawing.Point(38, 133)
        Me.TextBox_F5.Name = "TextBox_F5"
        Me.TextBox_F5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F5.TabIndex = 16
        Me.TextBox_F5.Text = "0"
        Me.TextBox_F5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(4, 107)
        Me.Label202.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(16, 16)
        Me.Label202.TabIndex = 15
        Me.Label202.Text = "4"
        Me.TextBox_F4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F4.Location = New System.Drawing.Point(38, 105)
        Me.TextBox_F4.Name = "TextBox_F4"
        Me.TextBox_F4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F4.TabIndex = 14
        Me.TextBox_F4.Text = "0"
        Me.TextBox_F4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(4, 78)
        Me.Label203.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(16, 16)
        Me.Label203.TabIndex = 13
        Me.Label203.Text = "3"
        Me.TextBox_F3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F3.Location = New System.Drawing.Point(38, 76)
        Me.TextBox_F3.Name = "TextBox_F3"
        Me.TextBox_F3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F3.TabIndex = 12
        Me.TextBox_F3.Text = "0"
        Me.TextBox_F3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(4, 51)
        Me.Label204.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(16, 16)
        Me.Label204.TabIndex = 11
        Me.Label204.Text = "2"
        Me.TextBox_F2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F2.Location = New System.Drawing.Point(38, 48)
        Me.TextBox_F2.Name = "TextBox_F2"
        Me.TextBox_F2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F2.TabIndex = 10
        Me.TextBox_F2.Text = "0"
        Me.TextBox_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(4, 23)
        Me.Label205.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 16)
        Me.Label205.TabIndex = 9
        Me.Label205.Text = "1"
        Me.TextBox_F1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F1.Location = New System.Drawing.Point(38, 21)
        Me.TextBox_F1.Name = "TextBox_F1"
        Me.TextBox_F1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F1.TabIndex = 8
        Me.TextBox_F1.Text = "0"
        Me.TextBox_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox15.Controls.Add(Me.Label190)
        Me.GroupBox15.Controls.Add(Me.TextBox_S8)
        Me.GroupBox15.Controls.Add(Me.Label191)
        Me.GroupBox15.Controls.Add(Me.TextBox_S7)
        Me.GroupBox15.Controls.Add(Me.Label192)
        Me.GroupBox15.Controls.Add(Me.TextBox_S6)
        Me.GroupBox15.Controls.Add(Me.Label193)
        Me.GroupBox15.Controls.Add(Me.TextBox_S5)
        Me.GroupBox15.Controls.Add(Me.Label194)
        Me.GroupBox15.Controls.Add(Me.TextBox_S4)
        Me.GroupBox15.Controls.Add(Me.Label195)
        Me.GroupBox15.Controls.Add(Me.TextBox_S3)
        Me.GroupBox15.Controls.Add(Me.Label196)
        Me.GroupBox15.Controls.Add(Me.TextBox_S2)
        Me.GroupBox15.Controls.Add(Me.Label197)
        Me.GroupBox15.Controls.Add(Me.TextBox_S1)
        Me.GroupBox15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox15.Location = New System.Drawing.Point(283, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(118, 246)
        Me.GroupBox15.TabIndex = 56
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "视在功率"
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(4, 221)
        Me.Label190.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(16, 16)
        Me.Label190.TabIndex = 23
        Me.Label190.Text = "8"
        Me.TextBox_S8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S8.Location = New System.Drawing.Point(38, 218)
        Me.TextBox_S8.Name = "TextBox_S8"
        Me.TextBox_S8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S8.TabIndex = 22
        Me.TextBox_S8.Text = "0"
        Me.TextBox_S8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(4, 191)
        Me.Label191.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(16, 16)
        Me.Label191.TabIndex = 21
        Me.Label191.Text = "7"
        Me.TextBox_S7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S7.Location = New System.Drawing.Point(38, 189)
        Me.TextBox_S7.Name = "TextBox_S7"
        Me.TextBox_S7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S7.TabIndex = 20
        Me.TextBox_S7.Text = "0"
        Me.TextBox_S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(3, 164)
        Me.Label192.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(16, 16)
        Me.Label192.TabIndex = 19
        Me.Label192.Text = "6"
        Me.TextBox_S6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S6.Location = New System.Drawing.Point(38, 161)
        Me.TextBox_S6.Name = "TextBox_S6"
        Me.TextBox_S6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S6.TabIndex = 18
        Me.TextBox_S6.Text = "0"
        Me.TextBox_S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(4, 136)
        Me.Label193.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(16, 16)
        Me.Label193.TabIndex = 17
        Me.Label193.Text = "5"
        Me.TextBox_S5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S5.Location = New System.Drawing.Point(38, 133)
        Me.TextBox_S5.Name = "TextBox_S5"
        Me.TextBox_S5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S5.TabIndex = 16
        Me.TextBox_S5.Text = "0"
        Me.TextBox_S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(4, 107)
        Me.Label194.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(16, 16)
        Me.Label194.TabIndex = 15
        Me.Label194.Text = "4"
        Me.TextBox_S4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S4.Location = New System.Drawing.Point(38, 105)
        Me.TextBox_S4.Name = "TextBox_S4"
        Me.TextBox_S4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S4.TabIndex = 14
        Me.TextBox_S4.Text = "0"
        Me.TextBox_S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(4, 78)
        Me.Label195.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(16, 16)
        Me.Label195.TabIndex = 13
        Me.Label195.Text = "3"
        Me.TextBox_S3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S3.Location = New System.Drawing.Point(38, 76)
        Me.TextBox_S3.Name = "TextBox_S3"
        Me.TextBox_S3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S3.TabIndex = 12
        Me.TextBox_S3.Text = "0"
        Me.TextBox_S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(4, 51)
        Me.Label196.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(16, 16)
        Me.Label196.TabIndex = 11
        Me.Label196.Text = "2"
        Me.TextBox_S2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S2.Location = New System.Drawing.Point(38, 48)
        Me.TextBox_S2.Name = "TextBox_S2"
        Me.TextBox_S2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S2.TabIndex = 10
        Me.TextBox_S2.Text = "0"
        Me.TextBox_S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(4, 23)
        Me.Label197.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(16, 16)
        Me.Label197.TabIndex = 9
        Me.Label197.Text = "1"
        Me.TextBox_S1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S1.Location = New System.Drawing.Point(38, 21)
        Me.TextBox_S1.Name = "TextBox_S1"
        Me.TextBox_S1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_S1.TabIndex = 8
        Me.TextBox_S1.Text = "0"
        Me.TextBox_S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox1.Controls.Add(Me.Label170)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q8)
        Me.GroupBox1.Controls.Add(Me.Label171)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q7)
        Me.GroupBox1.Controls.Add(Me.Label183)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q6)
        Me.GroupBox1.Controls.Add(Me.Label185)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q5)
        Me.GroupBox1.Controls.Add(Me.Label186)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q4)
        Me.GroupBox1.Controls.Add(Me.Label187)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q3)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q2)
        Me.GroupBox1.Controls.Add(Me.Label189)
        Me.GroupBox1.Controls.Add(Me.TextBox_Q1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(147, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(118, 246)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "无功功率"
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(4, 221)
        Me.Label170.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(16, 16)
        Me.Label170.TabIndex = 23
        Me.Label170.Text = "8"
        Me.TextBox_Q8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q8.Location = New System.Drawing.Point(38, 218)
        Me.TextBox_Q8.Name = "TextBox_Q8"
        Me.TextBox_Q8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q8.TabIndex = 22
        Me.TextBox_Q8.Text = "0"
        Me.TextBox_Q8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(4, 191)
        Me.Label171.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(16, 16)
        Me.Label171.TabIndex = 21
        Me.Label171.Text = "7"
        Me.TextBox_Q7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q7.Location = New System.Drawing.Point(38, 189)
        Me.TextBox_Q7.Name = "TextBox_Q7"
        Me.TextBox_Q7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q7.TabIndex = 20
        Me.TextBox_Q7.Text = "0"
        Me.TextBox_Q7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(3, 164)
        Me.Label183.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(16, 16)
        Me.Label183.TabIndex = 19
        Me.Label183.Text = "6"
        Me.TextBox_Q6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q6.Location = New System.Drawing.Point(38, 161)
        Me.TextBox_Q6.Name = "TextBox_Q6"
        Me.TextBox_Q6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q6.TabIndex = 18
        Me.TextBox_Q6.Text = "0"
        Me.TextBox_Q6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(4, 136)
        Me.Label185.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(16, 16)
        Me.Label185.TabIndex = 17
        Me.Label185.Text = "5"
        Me.TextBox_Q5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q5.Location = New System.Drawing.Point(38, 133)
        Me.TextBox_Q5.Name = "TextBox_Q5"
        Me.TextBox_Q5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q5.TabIndex = 16
        Me.TextBox_Q5.Text = "0"
        Me.TextBox_Q5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(4, 107)
        Me.Label186.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(16, 16)
        Me.Label186.TabIndex = 15
        Me.Label186.Text = "4"
        Me.TextBox_Q4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q4.Location = New System.Drawing.Point(38, 105)
        Me.TextBox_Q4.Name = "TextBox_Q4"
        Me.TextBox_Q4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q4.TabIndex = 14
        Me.TextBox_Q4.Text = "0"
        Me.TextBox_Q4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(4, 78)
        Me.Label187.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(16, 16)
        Me.Label187.TabIndex = 13
        Me.Label187.Text = "3"
        Me.TextBox_Q3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q3.Location = New System.Drawing.Point(38, 76)
        Me.TextBox_Q3.Name = "TextBox_Q3"
        Me.TextBox_Q3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q3.TabIndex = 12
        Me.TextBox_Q3.Text = "0"
        Me.TextBox_Q3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(4, 51)
        Me.Label188.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(16, 16)
        Me.Label188.TabIndex = 11
        Me.Label188.Text = "2"
        Me.TextBox_Q2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q2.Location = New System.Drawing.Point(38, 48)
        Me.TextBox_Q2.Name = "TextBox_Q2"
        Me.TextBox_Q2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q2.TabIndex = 10
        Me.TextBox_Q2.Text = "0"
        Me.TextBox_Q2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(4, 23)
        Me.Label189.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(16, 16)
        Me.Label189.TabIndex = 9
        Me.Label189.Text = "1"
        Me.TextBox_Q1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q1.Location = New System.Drawing.Point(38, 21)
        Me.TextBox_Q1.Name = "TextBox_Q1"
        Me.TextBox_Q1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_Q1.TabIndex = 8
        Me.TextBox_Q1.Text = "0"
        Me.TextBox_Q1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox12.Controls.Add(Me.Label141)
        Me.GroupBox12.Controls.Add(Me.TextBox_pf8)
        Me.GroupBox12.Controls.Add(Me.Label147)
        Me.GroupBox12.Controls.Add(Me.TextBox_pf7)
        Me.GroupBox12.Controls.Add(Me.Label153)
        Me.GroupBox12.Controls.Add(Me.TextBox_PF6)
        Me.GroupBox12.Controls.Add(Me.Label161)
        Me.GroupBox12.Controls.Add(Me.TextBox_PF5)
        Me.GroupBox12.Controls.Add(Me.Label180)
        Me.GroupBox12.Controls.Add(Me.TextBox_PF4)
        Me.GroupBox12.Controls.Add(Me.Label181)
        Me.GroupBox12.Controls.Add(Me.TextBox_PF3)
        Me.GroupBox12.Controls.Add(Me.Label182)
        Me.GroupBox12.Controls.Add(Me.TextBox_PF2)
        Me.GroupBox12.Controls.Add(Me.Label184)
        Me.GroupBox12.Controls.Add(Me.TextBox_PF1)
        Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox12.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(118, 246)
        Me.GroupBox12.TabIndex = 54
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "功率因素"
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(4, 221)
        Me.Label141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(16, 16)
        Me.Label141.TabIndex = 23
        Me.Label141.Text = "8"
        Me.TextBox_pf8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pf8.Location = New System.Drawing.Point(38, 218)
        Me.TextBox_pf8.Name = "TextBox_pf8"
        Me.TextBox_pf8.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_pf8.TabIndex = 22
        Me.TextBox_pf8.Text = "0"
        Me.TextBox_pf8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(4, 191)
        Me.Label147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 16)
        Me.Label147.TabIndex = 21
        Me.Label147.Text = "7"
        Me.TextBox_pf7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_pf7.Location = New System.Drawing.Point(38, 189)
        Me.TextBox_pf7.Name = "TextBox_pf7"
        Me.TextBox_pf7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_pf7.TabIndex = 20
        Me.TextBox_pf7.Text = "0"
        Me.TextBox_pf7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(3, 164)
        Me.Label153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.TabIndex = 19
        Me.Label153.Text = "6"
        Me.TextBox_PF6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF6.Location = New System.Drawing.Point(38, 161)
        Me.TextBox_PF6.Name = "TextBox_PF6"
        Me.TextBox_PF6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PF6.TabIndex = 18
        Me.TextBox_PF6.Text = "0"
        Me.TextBox_PF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(4, 136)
        Me.Label161.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(16, 16)
        Me.Label161.TabIndex = 17
        Me.Label161.Text = "5"
        Me.TextBox_PF5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF5.Location = New System.Drawing.Point(38, 133)
        Me.TextBox_PF5.Name = "TextBox_PF5"
        Me.TextBox_PF5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PF5.TabIndex = 16
        Me.TextBox_PF5.Text = "0"
        Me.TextBox_PF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(4, 107)
        Me.Label180.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(16, 16)
        Me.Label180.TabIndex = 15
        Me.Label180.Text = "4"
        Me.TextBox_PF4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF4.Location = New System.Drawing.Point(38, 105)
        Me.TextBox_PF4.Name = "TextBox_PF4"
        Me.TextBox_PF4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PF4.TabIndex = 14
        Me.TextBox_PF4.Text = "0"
        Me.TextBox_PF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(4, 78)
        Me.Label181.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(16, 16)
        Me.Label181.TabIndex = 13
        Me.Label181.Text = "3"
        Me.TextBox_PF3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF3.Location = New System.Drawing.Point(38, 76)
        Me.TextBox_PF3.Name = "TextBox_PF3"
        Me.TextBox_PF3.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PF3.TabIndex = 12
        Me.TextBox_PF3.Text = "0"
        Me.TextBox_PF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(4, 51)
        Me.Label182.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(16, 16)
        Me.Label182.TabIndex = 11
        Me.Label182.Text = "2"
        Me.TextBox_PF2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF2.Location = New System.Drawing.Point(38, 48)
        Me.TextBox_PF2.Name = "TextBox_PF2"
        Me.TextBox_PF2.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PF2.TabIndex = 10
        Me.TextBox_PF2.Text = "0"
        Me.TextBox_PF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(4, 23)
        Me.Label184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(16, 16)
        Me.Label184.TabIndex = 9
        Me.Label184.Text = "1"
        Me.TextBox_PF1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF1.Location = New System.Drawing.Point(38, 21)
        Me.TextBox_PF1.Name = "TextBox_PF1"
        Me.TextBox_PF1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PF1.TabIndex = 8
        Me.TextBox_PF1.Text = "0"
        Me.TextBox_PF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(943, 610)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "HP08"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "8路直流采集器"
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
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox_A.ResumeLayout(False)
        Me.GroupBox_A.PerformLayout()
        Me.GroupBox_display.ResumeLayout(False)
        Me.GroupBox_display.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_F.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
