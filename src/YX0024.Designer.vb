Partial Class YX0024
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(YX0024))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button_REALY_OFF = New System.Windows.Forms.Button
        Me.Button_REALY_ON = New System.Windows.Forms.Button
        Me.Button_SREALY_OFF = New System.Windows.Forms.Button
        Me.Button_SREALY_ON = New System.Windows.Forms.Button
        Me.Button_INPUT_LEVER_RELAY = New System.Windows.Forms.Button
        Me.Button_set_output_jx = New System.Windows.Forms.Button
        Me.ComboBox_OUTPUT_JX = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button_SINPUT_LEVER_RELAY = New System.Windows.Forms.Button
        Me.Button_set_input_jx = New System.Windows.Forms.Button
        Me.ComboBox_INPUT_JX = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label_bit0 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label_bit1 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label_bit2 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label_bit3 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label_bit4 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label_bit5 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label_bit6 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label_bit7 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label_bit8 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label_bit9 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label_bit10 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label_bit11 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label_bit12 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label_bit13 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label_bit14 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label_bit15 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label_bit16 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label_bit17 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label_bit18 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label_bit19 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label_bit20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label_bit21 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label_bit22 = New System.Windows.Forms.Label
        Me.Label_bi = New System.Windows.Forms.Label
        Me.Label_bit23 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox_irange = New System.Windows.Forms.TextBox
        Me.GroupBox_display = New System.Windows.Forms.GroupBox
        Me.RadioButton_dt = New System.Windows.Forms.RadioButton
        Me.RadioButton_jt = New System.Windows.Forms.RadioButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button_init = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox_sendtime = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_sendtime = New System.Windows.Forms.TextBox
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button_hand_cal = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox_vrange = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button_display_receive = New System.Windows.Forms.Button
        Me.Button_save_receive = New System.Windows.Forms.Button
        Me.Button_receive_box = New System.Windows.Forms.Button
        Me.Button_clr_count = New System.Windows.Forms.Button
        Me.TextBox_error_count = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_receive_count = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox_send_count = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.RichTextBox_receive = New System.Windows.Forms.RichTextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox_display.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'SerialPort1
        '
        Me.SerialPort1.RtsEnable = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1004, 557)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage1.Controls.Add(Me.Button_REALY_OFF)
        Me.TabPage1.Controls.Add(Me.Button_REALY_ON)
        Me.TabPage1.Controls.Add(Me.Button_SREALY_OFF)
        Me.TabPage1.Controls.Add(Me.Button_SREALY_ON)
        Me.TabPage1.Controls.Add(Me.Button_INPUT_LEVER_RELAY)
        Me.TabPage1.Controls.Add(Me.Button_set_output_jx)
        Me.TabPage1.Controls.Add(Me.ComboBox_OUTPUT_JX)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Button_SINPUT_LEVER_RELAY)
        Me.TabPage1.Controls.Add(Me.Button_set_input_jx)
        Me.TabPage1.Controls.Add(Me.ComboBox_INPUT_JX)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label125)
        Me.TabPage1.Controls.Add(Me.Label_bit0)
        Me.TabPage1.Controls.Add(Me.Label127)
        Me.TabPage1.Controls.Add(Me.Label_bit1)
        Me.TabPage1.Controls.Add(Me.Label113)
        Me.TabPage1.Controls.Add(Me.Label_bit2)
        Me.TabPage1.Controls.Add(Me.Label115)
        Me.TabPage1.Controls.Add(Me.Label_bit3)
        Me.TabPage1.Controls.Add(Me.Label117)
        Me.TabPage1.Controls.Add(Me.Label_bit4)
        Me.TabPage1.Controls.Add(Me.Label119)
        Me.TabPage1.Controls.Add(Me.Label_bit5)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.Label_bit6)
        Me.TabPage1.Controls.Add(Me.Label103)
        Me.TabPage1.Controls.Add(Me.Label_bit7)
        Me.TabPage1.Controls.Add(Me.Label105)
        Me.TabPage1.Controls.Add(Me.Label_bit8)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.Label_bit9)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Controls.Add(Me.Label_bit10)
        Me.TabPage1.Controls.Add(Me.Label111)
        Me.TabPage1.Controls.Add(Me.Label_bit11)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label_bit12)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label_bit13)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label_bit14)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label_bit15)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.Label_bit16)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.Label_bit17)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label_bit18)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label_bit19)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label_bit20)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label_bit21)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label_bit22)
        Me.TabPage1.Controls.Add(Me.Label_bi)
        Me.TabPage1.Controls.Add(Me.Label_bit23)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.TextBox_irange)
        Me.TabPage1.Controls.Add(Me.GroupBox_display)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button_init)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Button_hand_cal)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBox_vrange)
        Me.TabPage1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(996, 527)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "显示"
        '
        'Button_REALY_OFF
        '
        Me.Button_REALY_OFF.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_REALY_OFF.Enabled = False
        Me.Button_REALY_OFF.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_REALY_OFF.Location = New System.Drawing.Point(581, 451)
        Me.Button_REALY_OFF.Name = "Button_REALY_OFF"
        Me.Button_REALY_OFF.Size = New System.Drawing.Size(137, 23)
        Me.Button_REALY_OFF.TabIndex = 135
        Me.Button_REALY_OFF.Text = "继电器释放"
        Me.Button_REALY_OFF.UseVisualStyleBackColor = False
        '
        'Button_REALY_ON
        '
        Me.Button_REALY_ON.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_REALY_ON.Enabled = False
        Me.Button_REALY_ON.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_REALY_ON.Location = New System.Drawing.Point(419, 450)
        Me.Button_REALY_ON.Name = "Button_REALY_ON"
        Me.Button_REALY_ON.Size = New System.Drawing.Size(133, 23)
        Me.Button_REALY_ON.TabIndex = 134
        Me.Button_REALY_ON.Text = "继电器闭合"
        Me.Button_REALY_ON.UseVisualStyleBackColor = False
        '
        'Button_SREALY_OFF
        '
        Me.Button_SREALY_OFF.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SREALY_OFF.Enabled = False
        Me.Button_SREALY_OFF.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SREALY_OFF.Location = New System.Drawing.Point(581, 414)
        Me.Button_SREALY_OFF.Name = "Button_SREALY_OFF"
        Me.Button_SREALY_OFF.Size = New System.Drawing.Size(137, 23)
        Me.Button_SREALY_OFF.TabIndex = 133
        Me.Button_SREALY_OFF.Text = "单个继电器释放"
        Me.Button_SREALY_OFF.UseVisualStyleBackColor = False
        '
        'Button_SREALY_ON
        '
        Me.Button_SREALY_ON.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SREALY_ON.Enabled = False
        Me.Button_SREALY_ON.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SREALY_ON.Location = New System.Drawing.Point(419, 414)
        Me.Button_SREALY_ON.Name = "Button_SREALY_ON"
        Me.Button_SREALY_ON.Size = New System.Drawing.Size(133, 23)
        Me.Button_SREALY_ON.TabIndex = 132
        Me.Button_SREALY_ON.Text = "单个继电器闭合"
        Me.Button_SREALY_ON.UseVisualStyleBackColor = False
        '
        'Button_INPUT_LEVER_RELAY
        '
        Me.Button_INPUT_LEVER_RELAY.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_INPUT_LEVER_RELAY.Enabled = False
        Me.Button_INPUT_LEVER_RELAY.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_INPUT_LEVER_RELAY.Location = New System.Drawing.Point(620, 385)
        Me.Button_INPUT_LEVER_RELAY.Name = "Button_INPUT_LEVER_RELAY"
        Me.Button_INPUT_LEVER_RELAY.Size = New System.Drawing.Size(196, 23)
        Me.Button_INPUT_LEVER_RELAY.TabIndex = 131
        Me.Button_INPUT_LEVER_RELAY.Text = "输入电平和继电器"
        Me.Button_INPUT_LEVER_RELAY.UseVisualStyleBackColor = False
        Me.Button_INPUT_LEVER_RELAY.Visible = False
        '
        'Button_set_output_jx
        '
        Me.Button_set_output_jx.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_set_output_jx.Enabled = False
        Me.Button_set_output_jx.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_set_output_jx.Location = New System.Drawing.Point(207, 334)
        Me.Button_set_output_jx.Name = "Button_set_output_jx"
        Me.Button_set_output_jx.Size = New System.Drawing.Size(138, 23)
        Me.Button_set_output_jx.TabIndex = 130
        Me.Button_set_output_jx.Text = "继电器输出极性"
        Me.Button_set_output_jx.UseVisualStyleBackColor = False
        Me.Button_set_output_jx.Visible = False
        '
        'ComboBox_OUTPUT_JX
        '
        Me.ComboBox_OUTPUT_JX.FormattingEnabled = True
        Me.ComboBox_OUTPUT_JX.Items.AddRange(New Object() {"正极性", "负极性"})
        Me.ComboBox_OUTPUT_JX.Location = New System.Drawing.Point(423, 71)
        Me.ComboBox_OUTPUT_JX.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_OUTPUT_JX.Name = "ComboBox_OUTPUT_JX"
        Me.ComboBox_OUTPUT_JX.Size = New System.Drawing.Size(89, 24)
        Me.ComboBox_OUTPUT_JX.TabIndex = 129
        Me.ComboBox_OUTPUT_JX.Text = "正极性"
        Me.ComboBox_OUTPUT_JX.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Honeydew
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.Location = New System.Drawing.Point(277, 73)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 16)
        Me.Label24.TabIndex = 128
        Me.Label24.Text = "开关量输出极性："
        Me.Label24.Visible = False
        '
        'Button_SINPUT_LEVER_RELAY
        '
        Me.Button_SINPUT_LEVER_RELAY.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SINPUT_LEVER_RELAY.Enabled = False
        Me.Button_SINPUT_LEVER_RELAY.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SINPUT_LEVER_RELAY.Location = New System.Drawing.Point(417, 385)
        Me.Button_SINPUT_LEVER_RELAY.Name = "Button_SINPUT_LEVER_RELAY"
        Me.Button_SINPUT_LEVER_RELAY.Size = New System.Drawing.Size(197, 23)
        Me.Button_SINPUT_LEVER_RELAY.TabIndex = 117
        Me.Button_SINPUT_LEVER_RELAY.Text = "单通道输入电平和继电器"
        Me.Button_SINPUT_LEVER_RELAY.UseVisualStyleBackColor = False
        Me.Button_SINPUT_LEVER_RELAY.Visible = False
        '
        'Button_set_input_jx
        '
        Me.Button_set_input_jx.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_set_input_jx.Enabled = False
        Me.Button_set_input_jx.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_set_input_jx.Location = New System.Drawing.Point(17, 335)
        Me.Button_set_input_jx.Name = "Button_set_input_jx"
        Me.Button_set_input_jx.Size = New System.Drawing.Size(138, 23)
        Me.Button_set_input_jx.TabIndex = 116
        Me.Button_set_input_jx.Text = "开关量输入极性"
        Me.Button_set_input_jx.UseVisualStyleBackColor = False
        Me.Button_set_input_jx.Visible = False
        '
        'ComboBox_INPUT_JX
        '
        Me.ComboBox_INPUT_JX.FormattingEnabled = True
        Me.ComboBox_INPUT_JX.Items.AddRange(New Object() {"正极性", "负极性"})
        Me.ComboBox_INPUT_JX.Location = New System.Drawing.Point(167, 71)
        Me.ComboBox_INPUT_JX.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_INPUT_JX.Name = "ComboBox_INPUT_JX"
        Me.ComboBox_INPUT_JX.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox_INPUT_JX.TabIndex = 90
        Me.ComboBox_INPUT_JX.Text = "正极性"
        Me.ComboBox_INPUT_JX.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(14, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "开关量输入极性："
        Me.Label2.Visible = False
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.Location = New System.Drawing.Point(114, 6)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(29, 19)
        Me.Label125.TabIndex = 87
        Me.Label125.Text = "24"
        '
        'Label_bit0
        '
        Me.Label_bit0.AutoSize = True
        Me.Label_bit0.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit0.ForeColor = System.Drawing.Color.Red
        Me.Label_bit0.Location = New System.Drawing.Point(682, 29)
        Me.Label_bit0.Name = "Label_bit0"
        Me.Label_bit0.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit0.TabIndex = 86
        Me.Label_bit0.Text = "0"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.Location = New System.Drawing.Point(684, 6)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(19, 19)
        Me.Label127.TabIndex = 85
        Me.Label127.Text = "1"
        '
        'Label_bit1
        '
        Me.Label_bit1.AutoSize = True
        Me.Label_bit1.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit1.ForeColor = System.Drawing.Color.Red
        Me.Label_bit1.Location = New System.Drawing.Point(658, 29)
        Me.Label_bit1.Name = "Label_bit1"
        Me.Label_bit1.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit1.TabIndex = 84
        Me.Label_bit1.Text = "0"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label113.Location = New System.Drawing.Point(666, 6)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(19, 19)
        Me.Label113.TabIndex = 83
        Me.Label113.Text = "2"
        '
        'Label_bit2
        '
        Me.Label_bit2.AutoSize = True
        Me.Label_bit2.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit2.ForeColor = System.Drawing.Color.Red
        Me.Label_bit2.Location = New System.Drawing.Point(638, 29)
        Me.Label_bit2.Name = "Label_bit2"
        Me.Label_bit2.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit2.TabIndex = 82
        Me.Label_bit2.Text = "0"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label115.Location = New System.Drawing.Point(643, 6)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(19, 19)
        Me.Label115.TabIndex = 81
        Me.Label115.Text = "3"
        '
        'Label_bit3
        '
        Me.Label_bit3.AutoSize = True
        Me.Label_bit3.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit3.ForeColor = System.Drawing.Color.Red
        Me.Label_bit3.Location = New System.Drawing.Point(616, 29)
        Me.Label_bit3.Name = "Label_bit3"
        Me.Label_bit3.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit3.TabIndex = 80
        Me.Label_bit3.Text = "0"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label117.Location = New System.Drawing.Point(620, 6)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(19, 19)
        Me.Label117.TabIndex = 79
        Me.Label117.Text = "4"
        '
        'Label_bit4
        '
        Me.Label_bit4.AutoSize = True
        Me.Label_bit4.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit4.ForeColor = System.Drawing.Color.Red
        Me.Label_bit4.Location = New System.Drawing.Point(594, 29)
        Me.Label_bit4.Name = "Label_bit4"
        Me.Label_bit4.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit4.TabIndex = 78
        Me.Label_bit4.Text = "0"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label119.Location = New System.Drawing.Point(597, 6)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(19, 19)
        Me.Label119.TabIndex = 77
        Me.Label119.Text = "5"
        '
        'Label_bit5
        '
        Me.Label_bit5.AutoSize = True
        Me.Label_bit5.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit5.ForeColor = System.Drawing.Color.Red
        Me.Label_bit5.Location = New System.Drawing.Point(571, 29)
        Me.Label_bit5.Name = "Label_bit5"
        Me.Label_bit5.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit5.TabIndex = 76
        Me.Label_bit5.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(578, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(19, 19)
        Me.Label54.TabIndex = 75
        Me.Label54.Text = "6"
        '
        'Label_bit6
        '
        Me.Label_bit6.AutoSize = True
        Me.Label_bit6.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit6.ForeColor = System.Drawing.Color.Red
        Me.Label_bit6.Location = New System.Drawing.Point(550, 29)
        Me.Label_bit6.Name = "Label_bit6"
        Me.Label_bit6.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit6.TabIndex = 74
        Me.Label_bit6.Text = "0"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.Location = New System.Drawing.Point(557, 6)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(19, 19)
        Me.Label103.TabIndex = 73
        Me.Label103.Text = "7"
        '
        'Label_bit7
        '
        Me.Label_bit7.AutoSize = True
        Me.Label_bit7.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit7.ForeColor = System.Drawing.Color.Red
        Me.Label_bit7.Location = New System.Drawing.Point(531, 29)
        Me.Label_bit7.Name = "Label_bit7"
        Me.Label_bit7.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit7.TabIndex = 72
        Me.Label_bit7.Text = "0"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.Location = New System.Drawing.Point(534, 6)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(19, 19)
        Me.Label105.TabIndex = 71
        Me.Label105.Text = "8"
        '
        'Label_bit8
        '
        Me.Label_bit8.AutoSize = True
        Me.Label_bit8.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit8.ForeColor = System.Drawing.Color.Red
        Me.Label_bit8.Location = New System.Drawing.Point(508, 29)
        Me.Label_bit8.Name = "Label_bit8"
        Me.Label_bit8.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit8.TabIndex = 70
        Me.Label_bit8.Text = "0"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.Location = New System.Drawing.Point(511, 6)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(19, 19)
        Me.Label107.TabIndex = 69
        Me.Label107.Text = "9"
        '
        'Label_bit9
        '
        Me.Label_bit9.AutoSize = True
        Me.Label_bit9.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit9.ForeColor = System.Drawing.Color.Red
        Me.Label_bit9.Location = New System.Drawing.Point(484, 29)
        Me.Label_bit9.Name = "Label_bit9"
        Me.Label_bit9.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit9.TabIndex = 68
        Me.Label_bit9.Text = "0"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label109.Location = New System.Drawing.Point(480, 6)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(29, 19)
        Me.Label109.TabIndex = 67
        Me.Label109.Text = "10"
        '
        'Label_bit10
        '
        Me.Label_bit10.AutoSize = True
        Me.Label_bit10.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit10.ForeColor = System.Drawing.Color.Red
        Me.Label_bit10.Location = New System.Drawing.Point(460, 29)
        Me.Label_bit10.Name = "Label_bit10"
        Me.Label_bit10.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit10.TabIndex = 66
        Me.Label_bit10.Text = "0"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label111.Location = New System.Drawing.Point(456, 6)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(29, 19)
        Me.Label111.TabIndex = 65
        Me.Label111.Text = "11"
        '
        'Label_bit11
        '
        Me.Label_bit11.AutoSize = True
        Me.Label_bit11.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit11.ForeColor = System.Drawing.Color.Red
        Me.Label_bit11.Location = New System.Drawing.Point(436, 29)
        Me.Label_bit11.Name = "Label_bit11"
        Me.Label_bit11.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit11.TabIndex = 64
        Me.Label_bit11.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.Location = New System.Drawing.Point(433, 6)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 19)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "12"
        '
        'Label_bit12
        '
        Me.Label_bit12.AutoSize = True
        Me.Label_bit12.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit12.ForeColor = System.Drawing.Color.Red
        Me.Label_bit12.Location = New System.Drawing.Point(412, 29)
        Me.Label_bit12.Name = "Label_bit12"
        Me.Label_bit12.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit12.TabIndex = 62
        Me.Label_bit12.Text = "0"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(409, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 19)
        Me.Label44.TabIndex = 61
        Me.Label44.Text = "13"
        '
        'Label_bit13
        '
        Me.Label_bit13.AutoSize = True
        Me.Label_bit13.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit13.ForeColor = System.Drawing.Color.Red
        Me.Label_bit13.Location = New System.Drawing.Point(388, 29)
        Me.Label_bit13.Name = "Label_bit13"
        Me.Label_bit13.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit13.TabIndex = 60
        Me.Label_bit13.Text = "0"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.Location = New System.Drawing.Point(382, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 19)
        Me.Label46.TabIndex = 59
        Me.Label46.Text = "14"
        '
        'Label_bit14
        '
        Me.Label_bit14.AutoSize = True
        Me.Label_bit14.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit14.ForeColor = System.Drawing.Color.Red
        Me.Label_bit14.Location = New System.Drawing.Point(363, 29)
        Me.Label_bit14.Name = "Label_bit14"
        Me.Label_bit14.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit14.TabIndex = 58
        Me.Label_bit14.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(354, 6)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 19)
        Me.Label48.TabIndex = 57
        Me.Label48.Text = "15"
        '
        'Label_bit15
        '
        Me.Label_bit15.AutoSize = True
        Me.Label_bit15.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit15.ForeColor = System.Drawing.Color.Red
        Me.Label_bit15.Location = New System.Drawing.Point(334, 29)
        Me.Label_bit15.Name = "Label_bit15"
        Me.Label_bit15.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit15.TabIndex = 56
        Me.Label_bit15.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(329, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 19)
        Me.Label50.TabIndex = 55
        Me.Label50.Text = "16"
        '
        'Label_bit16
        '
        Me.Label_bit16.AutoSize = True
        Me.Label_bit16.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit16.ForeColor = System.Drawing.Color.Red
        Me.Label_bit16.Location = New System.Drawing.Point(308, 29)
        Me.Label_bit16.Name = "Label_bit16"
        Me.Label_bit16.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit16.TabIndex = 54
        Me.Label_bit16.Text = "0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(301, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 19)
        Me.Label52.TabIndex = 53
        Me.Label52.Text = "17"
        '
        'Label_bit17
        '
        Me.Label_bit17.AutoSize = True
        Me.Label_bit17.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit17.ForeColor = System.Drawing.Color.Red
        Me.Label_bit17.Location = New System.Drawing.Point(279, 29)
        Me.Label_bit17.Name = "Label_bit17"
        Me.Label_bit17.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit17.TabIndex = 52
        Me.Label_bit17.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(276, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 19)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "18"
        '
        'Label_bit18
        '
        Me.Label_bit18.AutoSize = True
        Me.Label_bit18.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit18.ForeColor = System.Drawing.Color.Red
        Me.Label_bit18.Location = New System.Drawing.Point(254, 29)
        Me.Label_bit18.Name = "Label_bit18"
        Me.Label_bit18.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit18.TabIndex = 50
        Me.Label_bit18.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(252, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 19)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "19"
        '
        'Label_bit19
        '
        Me.Label_bit19.AutoSize = True
        Me.Label_bit19.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit19.ForeColor = System.Drawing.Color.Red
        Me.Label_bit19.Location = New System.Drawing.Point(232, 29)
        Me.Label_bit19.Name = "Label_bit19"
        Me.Label_bit19.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit19.TabIndex = 48
        Me.Label_bit19.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(228, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 19)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "20"
        '
        'Label_bit20
        '
        Me.Label_bit20.AutoSize = True
        Me.Label_bit20.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit20.ForeColor = System.Drawing.Color.Red
        Me.Label_bit20.Location = New System.Drawing.Point(208, 29)
        Me.Label_bit20.Name = "Label_bit20"
        Me.Label_bit20.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit20.TabIndex = 46
        Me.Label_bit20.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(200, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 19)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "21"
        '
        'Label_bit21
        '
        Me.Label_bit21.AutoSize = True
        Me.Label_bit21.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit21.ForeColor = System.Drawing.Color.Red
        Me.Label_bit21.Location = New System.Drawing.Point(178, 29)
        Me.Label_bit21.Name = "Label_bit21"
        Me.Label_bit21.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit21.TabIndex = 44
        Me.Label_bit21.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(172, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 19)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "22"
        '
        'Label_bit22
        '
        Me.Label_bit22.AutoSize = True
        Me.Label_bit22.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit22.ForeColor = System.Drawing.Color.Red
        Me.Label_bit22.Location = New System.Drawing.Point(147, 29)
        Me.Label_bit22.Name = "Label_bit22"
        Me.Label_bit22.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit22.TabIndex = 42
        Me.Label_bit22.Text = "0"
        '
        'Label_bi
        '
        Me.Label_bi.AutoSize = True
        Me.Label_bi.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bi.Location = New System.Drawing.Point(139, 6)
        Me.Label_bi.Name = "Label_bi"
        Me.Label_bi.Size = New System.Drawing.Size(29, 19)
        Me.Label_bi.TabIndex = 41
        Me.Label_bi.Text = "23"
        '
        'Label_bit23
        '
        Me.Label_bit23.AutoSize = True
        Me.Label_bit23.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_bit23.ForeColor = System.Drawing.Color.Red
        Me.Label_bit23.Location = New System.Drawing.Point(118, 29)
        Me.Label_bit23.Name = "Label_bit23"
        Me.Label_bit23.Size = New System.Drawing.Size(22, 22)
        Me.Label_bit23.TabIndex = 40
        Me.Label_bit23.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(8, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "继电器状态"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(811, 363)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        Me.Label32.Visible = False
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(905, 360)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_irange.Visible = False
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(422, 176)
        Me.GroupBox_display.Name = "GroupBox_display"
        Me.GroupBox_display.Size = New System.Drawing.Size(83, 73)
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
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(435, 497)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(720, 497)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(96, 23)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        Me.Button_init.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(574, 186)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 61)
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
        Me.Label5.Location = New System.Drawing.Point(96, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 26)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(54, 26)
        Me.TextBox_sendtime.TabIndex = 25
        Me.TextBox_sendtime.Text = "200"
        Me.TextBox_sendtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxRecieve.Location = New System.Drawing.Point(3, 376)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(404, 148)
        Me.TextBoxRecieve.TabIndex = 10
        Me.TextBoxRecieve.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(629, 363)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        Me.Label4.Visible = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(536, 498)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(86, 23)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        Me.Button_hand_cal.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(142, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 26)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(723, 359)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vrange.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage3.Controls.Add(Me.Button_display_receive)
        Me.TabPage3.Controls.Add(Me.Button_save_receive)
        Me.TabPage3.Controls.Add(Me.Button_receive_box)
        Me.TabPage3.Controls.Add(Me.Button_clr_count)
        Me.TabPage3.Controls.Add(Me.TextBox_error_count)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.TextBox_receive_count)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.TextBox_send_count)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.RichTextBox_receive)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(996, 527)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "通讯检验"
        '
        'Button_display_receive
        '
        Me.Button_display_receive.Location = New System.Drawing.Point(283, 39)
        Me.Button_display_receive.Name = "Button_display_receive"
        Me.Button_display_receive.Size = New System.Drawing.Size(112, 23)
        Me.Button_display_receive.TabIndex = 34
        Me.Button_display_receive.Text = "显示接收区"
        Me.Button_display_receive.UseVisualStyleBackColor = True
        Me.Button_display_receive.Visible = False
        '
        'Button_save_receive
        '
        Me.Button_save_receive.Location = New System.Drawing.Point(407, 39)
        Me.Button_save_receive.Name = "Button_save_receive"
        Me.Button_save_receive.Size = New System.Drawing.Size(112, 23)
        Me.Button_save_receive.TabIndex = 33
        Me.Button_save_receive.Text = "数据保存"
        Me.Button_save_receive.UseVisualStyleBackColor = True
        Me.Button_save_receive.Visible = False
        '
        'Button_receive_box
        '
        Me.Button_receive_box.Location = New System.Drawing.Point(15, 39)
        Me.Button_receive_box.Name = "Button_receive_box"
        Me.Button_receive_box.Size = New System.Drawing.Size(112, 23)
        Me.Button_receive_box.TabIndex = 32
        Me.Button_receive_box.Text = "清空接收区"
        Me.Button_receive_box.UseVisualStyleBackColor = True
        Me.Button_receive_box.Visible = False
        '
        'Button_clr_count
        '
        Me.Button_clr_count.Location = New System.Drawing.Point(149, 39)
        Me.Button_clr_count.Name = "Button_clr_count"
        Me.Button_clr_count.Size = New System.Drawing.Size(112, 23)
        Me.Button_clr_count.TabIndex = 31
        Me.Button_clr_count.Text = "清空计数"
        Me.Button_clr_count.UseVisualStyleBackColor = True
        '
        'TextBox_error_count
        '
        Me.TextBox_error_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_error_count.Location = New System.Drawing.Point(453, 9)
        Me.TextBox_error_count.Name = "TextBox_error_count"
        Me.TextBox_error_count.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_error_count.TabIndex = 30
        Me.TextBox_error_count.Text = "0"
        Me.TextBox_error_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Honeydew
        Me.Label18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(361, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "错误次数："
        '
        'TextBox_receive_count
        '
        Me.TextBox_receive_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_receive_count.Location = New System.Drawing.Point(281, 9)
        Me.TextBox_receive_count.Name = "TextBox_receive_count"
        Me.TextBox_receive_count.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_receive_count.TabIndex = 28
        Me.TextBox_receive_count.Text = "0"
        Me.TextBox_receive_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Honeydew
        Me.Label19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(188, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "接收次数："
        '
        'TextBox_send_count
        '
        Me.TextBox_send_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_send_count.Location = New System.Drawing.Point(96, 9)
        Me.TextBox_send_count.Name = "TextBox_send_count"
        Me.TextBox_send_count.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_send_count.TabIndex = 26
        Me.TextBox_send_count.Text = "0"
        Me.TextBox_send_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Honeydew
        Me.Label20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(10, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "发送次数："
        '
        'RichTextBox_receive
        '
        Me.RichTextBox_receive.Location = New System.Drawing.Point(3, 94)
        Me.RichTextBox_receive.Name = "RichTextBox_receive"
        Me.RichTextBox_receive.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox_receive.Size = New System.Drawing.Size(523, 174)
        Me.RichTextBox_receive.TabIndex = 0
        Me.RichTextBox_receive.Text = ""
        Me.RichTextBox_receive.Visible = False
        '
        'YX0024
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1002, 557)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "YX0024"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IO控制模块"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox_display.ResumeLayout(False)
        Me.GroupBox_display.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
