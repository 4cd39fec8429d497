<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class set_produce
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(set_produce))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage_set_produce1 = New System.Windows.Forms.TabPage()
        Me.GroupBox_sign = New System.Windows.Forms.GroupBox()
        Me.RadioButton_H = New System.Windows.Forms.RadioButton()
        Me.RadioButton_P = New System.Windows.Forms.RadioButton()
        Me.RadioButton_U = New System.Windows.Forms.RadioButton()
        Me.RadioButton_I = New System.Windows.Forms.RadioButton()
        Me.Button_protuce = New System.Windows.Forms.Button()
        Me.GroupBox_produce = New System.Windows.Forms.GroupBox()
        Me.RadioButton_ADC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_DC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_AC = New System.Windows.Forms.RadioButton()
        Me.GroupBox_channal = New System.Windows.Forms.GroupBox()
        Me.RadioButton_32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_1 = New System.Windows.Forms.RadioButton()
        Me.TabPage_timers_set = New System.Windows.Forms.TabPage()
        Me.ComboBox_sample = New System.Windows.Forms.ComboBox()
        Me.Label_sample = New System.Windows.Forms.Label()
        Me.ComboBox_settime = New System.Windows.Forms.ComboBox()
        Me.ComboBox_f = New System.Windows.Forms.ComboBox()
        Me.Label_f = New System.Windows.Forms.Label()
        Me.Button_timer = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_ms = New System.Windows.Forms.Label()
        Me.Label_settime = New System.Windows.Forms.Label()
        Me.set_addr_baud = New System.Windows.Forms.TabPage()
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox()
        Me.ComboBox_stopbit = New System.Windows.Forms.ComboBox()
        Me.set_stop_label = New System.Windows.Forms.Label()
        Me.Button_addr_baud = New System.Windows.Forms.Button()
        Me.ComboBox_Parity = New System.Windows.Forms.ComboBox()
        Me.set_Parity_label = New System.Windows.Forms.Label()
        Me.ComboBox_baud = New System.Windows.Forms.ComboBox()
        Me.set_baud = New System.Windows.Forms.Label()
        Me.ComboBox_addr = New System.Windows.Forms.ComboBox()
        Me.set_addr_label = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_set_produce1.SuspendLayout()
        Me.GroupBox_sign.SuspendLayout()
        Me.GroupBox_produce.SuspendLayout()
        Me.GroupBox_channal.SuspendLayout()
        Me.TabPage_timers_set.SuspendLayout()
        Me.set_addr_baud.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.RtsEnable = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'TabPage_set_produce1
        '
        Me.TabPage_set_produce1.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_set_produce1.Controls.Add(Me.GroupBox_sign)
        Me.TabPage_set_produce1.Controls.Add(Me.Button_protuce)
        Me.TabPage_set_produce1.Controls.Add(Me.GroupBox_produce)
        Me.TabPage_set_produce1.Controls.Add(Me.GroupBox_channal)
        Me.TabPage_set_produce1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_set_produce1.Name = "TabPage_set_produce1"
        Me.TabPage_set_produce1.Size = New System.Drawing.Size(372, 464)
        Me.TabPage_set_produce1.TabIndex = 2
        Me.TabPage_set_produce1.Text = "产品型号设置"
        '
        'GroupBox_sign
        '
        Me.GroupBox_sign.Controls.Add(Me.RadioButton_H)
        Me.GroupBox_sign.Controls.Add(Me.RadioButton_P)
        Me.GroupBox_sign.Controls.Add(Me.RadioButton_U)
        Me.GroupBox_sign.Controls.Add(Me.RadioButton_I)
        Me.GroupBox_sign.Location = New System.Drawing.Point(3, 66)
        Me.GroupBox_sign.Name = "GroupBox_sign"
        Me.GroupBox_sign.Size = New System.Drawing.Size(366, 75)
        Me.GroupBox_sign.TabIndex = 3
        Me.GroupBox_sign.TabStop = False
        Me.GroupBox_sign.Text = "信号类型"
        '
        'RadioButton_H
        '
        Me.RadioButton_H.AutoSize = True
        Me.RadioButton_H.Location = New System.Drawing.Point(209, 25)
        Me.RadioButton_H.Name = "RadioButton_H"
        Me.RadioButton_H.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_H.TabIndex = 4
        Me.RadioButton_H.TabStop = True
        Me.RadioButton_H.Text = "混合"
        Me.RadioButton_H.UseVisualStyleBackColor = True
        '
        'RadioButton_P
        '
        Me.RadioButton_P.AutoSize = True
        Me.RadioButton_P.Location = New System.Drawing.Point(139, 25)
        Me.RadioButton_P.Name = "RadioButton_P"
        Me.RadioButton_P.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_P.TabIndex = 2
        Me.RadioButton_P.TabStop = True
        Me.RadioButton_P.Text = "功率"
        Me.RadioButton_P.UseVisualStyleBackColor = True
        '
        'RadioButton_U
        '
        Me.RadioButton_U.AutoSize = True
        Me.RadioButton_U.Location = New System.Drawing.Point(78, 25)
        Me.RadioButton_U.Name = "RadioButton_U"
        Me.RadioButton_U.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_U.TabIndex = 1
        Me.RadioButton_U.TabStop = True
        Me.RadioButton_U.Text = "电压"
        Me.RadioButton_U.UseVisualStyleBackColor = True
        '
        'RadioButton_I
        '
        Me.RadioButton_I.AutoSize = True
        Me.RadioButton_I.Location = New System.Drawing.Point(11, 25)
        Me.RadioButton_I.Name = "RadioButton_I"
        Me.RadioButton_I.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_I.TabIndex = 0
        Me.RadioButton_I.TabStop = True
        Me.RadioButton_I.Text = "电流"
        Me.RadioButton_I.UseVisualStyleBackColor = True
        '
        'Button_protuce
        '
        Me.Button_protuce.BackColor = System.Drawing.Color.Red
        Me.Button_protuce.Location = New System.Drawing.Point(125, 342)
        Me.Button_protuce.Name = "Button_protuce"
        Me.Button_protuce.Size = New System.Drawing.Size(75, 30)
        Me.Button_protuce.TabIndex = 2
        Me.Button_protuce.Text = "设置"
        Me.Button_protuce.UseVisualStyleBackColor = False
        '
        'GroupBox_produce
        '
        Me.GroupBox_produce.Controls.Add(Me.RadioButton_ADC)
        Me.GroupBox_produce.Controls.Add(Me.RadioButton_DC)
        Me.GroupBox_produce.Controls.Add(Me.RadioButton_AC)
        Me.GroupBox_produce.Location = New System.Drawing.Point(2, 3)
        Me.GroupBox_produce.Name = "GroupBox_produce"
        Me.GroupBox_produce.Size = New System.Drawing.Size(366, 58)
        Me.GroupBox_produce.TabIndex = 1
        Me.GroupBox_produce.TabStop = False
        Me.GroupBox_produce.Text = " "
        '
        'RadioButton_ADC
        '
        Me.RadioButton_ADC.AutoSize = True
        Me.RadioButton_ADC.Location = New System.Drawing.Point(144, 25)
        Me.RadioButton_ADC.Name = "RadioButton_ADC"
        Me.RadioButton_ADC.Size = New System.Drawing.Size(74, 20)
        Me.RadioButton_ADC.TabIndex = 6
        Me.RadioButton_ADC.TabStop = True
        Me.RadioButton_ADC.Text = "交直流"
        Me.RadioButton_ADC.UseVisualStyleBackColor = True
        '
        'RadioButton_DC
        '
        Me.RadioButton_DC.AutoSize = True
        Me.RadioButton_DC.Location = New System.Drawing.Point(78, 25)
        Me.RadioButton_DC.Name = "RadioButton_DC"
        Me.RadioButton_DC.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_DC.TabIndex = 5
        Me.RadioButton_DC.TabStop = True
        Me.RadioButton_DC.Text = "直流"
        Me.RadioButton_DC.UseVisualStyleBackColor = True
        '
        'RadioButton_AC
        '
        Me.RadioButton_AC.AutoSize = True
        Me.RadioButton_AC.Location = New System.Drawing.Point(14, 25)
        Me.RadioButton_AC.Name = "RadioButton_AC"
        Me.RadioButton_AC.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_AC.TabIndex = 4
        Me.RadioButton_AC.TabStop = True
        Me.RadioButton_AC.Text = "交流"
        Me.RadioButton_AC.UseVisualStyleBackColor = True
        '
        'GroupBox_channal
        '
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_32)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_31)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_30)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_29)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_28)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_27)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_26)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_25)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_24)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_16)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_23)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_15)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_22)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_21)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_14)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_20)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_13)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_19)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_12)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_18)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_11)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_17)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_10)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_9)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_8)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_7)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_6)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_5)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_4)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_3)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_2)
        Me.GroupBox_channal.Controls.Add(Me.RadioButton_1)
        Me.GroupBox_channal.Location = New System.Drawing.Point(3, 145)
        Me.GroupBox_channal.Name = "GroupBox_channal"
        Me.GroupBox_channal.Size = New System.Drawing.Size(366, 142)
        Me.GroupBox_channal.TabIndex = 0
        Me.GroupBox_channal.TabStop = False
        Me.GroupBox_channal.Text = "采集路数"
        '
        'RadioButton_32
        '
        Me.RadioButton_32.AutoSize = True
        Me.RadioButton_32.Location = New System.Drawing.Point(314, 101)
        Me.RadioButton_32.Name = "RadioButton_32"
        Me.RadioButton_32.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_32.TabIndex = 23
        Me.RadioButton_32.TabStop = True
        Me.RadioButton_32.Text = "32"
        Me.RadioButton_32.UseVisualStyleBackColor = True
        Me.RadioButton_32.Visible = False
        '
        'RadioButton_31
        '
        Me.RadioButton_31.AutoSize = True
        Me.RadioButton_31.Location = New System.Drawing.Point(270, 101)
        Me.RadioButton_31.Name = "RadioButton_31"
        Me.RadioButton_31.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_31.TabIndex = 22
        Me.RadioButton_31.TabStop = True
        Me.RadioButton_31.Text = "31"
        Me.RadioButton_31.UseVisualStyleBackColor = True
        Me.RadioButton_31.Visible = False
        '
        'RadioButton_30
        '
        Me.RadioButton_30.AutoSize = True
        Me.RadioButton_30.Location = New System.Drawing.Point(225, 101)
        Me.RadioButton_30.Name = "RadioButton_30"
        Me.RadioButton_30.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_30.TabIndex = 21
        Me.RadioButton_30.TabStop = True
        Me.RadioButton_30.Text = "30"
        Me.RadioButton_30.UseVisualStyleBackColor = True
        Me.RadioButton_30.Visible = False
        '
        'RadioButton_29
        '
        Me.RadioButton_29.AutoSize = True
        Me.RadioButton_29.Location = New System.Drawing.Point(183, 101)
        Me.RadioButton_29.Name = "RadioButton_29"
        Me.RadioButton_29.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_29.TabIndex = 20
        Me.RadioButton_29.TabStop = True
        Me.RadioButton_29.Text = "29"
        Me.RadioButton_29.UseVisualStyleBackColor = True
        Me.RadioButton_29.Visible = False
        '
        'RadioButton_28
        '
        Me.RadioButton_28.AutoSize = True
        Me.RadioButton_28.Location = New System.Drawing.Point(140, 101)
        Me.RadioButton_28.Name = "RadioButton_28"
        Me.RadioButton_28.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_28.TabIndex = 19
        Me.RadioButton_28.TabStop = True
        Me.RadioButton_28.Text = "28"
        Me.RadioButton_28.UseVisualStyleBackColor = True
        Me.RadioButton_28.Visible = False
        '
        'RadioButton_27
        '
        Me.RadioButton_27.AutoSize = True
        Me.RadioButton_27.Location = New System.Drawing.Point(100, 101)
        Me.RadioButton_27.Name = "RadioButton_27"
        Me.RadioButton_27.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_27.TabIndex = 18
        Me.RadioButton_27.TabStop = True
        Me.RadioButton_27.Text = "27"
        Me.RadioButton_27.UseVisualStyleBackColor = True
        Me.RadioButton_27.Visible = False
        '
        'RadioButton_26
        '
        Me.RadioButton_26.AutoSize = True
        Me.RadioButton_26.Location = New System.Drawing.Point(55, 101)
        Me.RadioButton_26.Name = "RadioButton_26"
        Me.RadioButton_26.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_26.TabIndex = 17
        Me.RadioButton_26.TabStop = True
        Me.RadioButton_26.Text = "26"
        Me.RadioButton_26.UseVisualStyleBackColor = True
        Me.RadioButton_26.Visible = False
        '
        'RadioButton_25
        '
        Me.RadioButton_25.AutoSize = True
        Me.RadioButton_25.Location = New System.Drawing.Point(7, 101)
        Me.RadioButton_25.Name = "RadioButton_25"
        Me.RadioButton_25.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_25.TabIndex = 16
        Me.RadioButton_25.TabStop = True
        Me.RadioButton_25.Text = "25"
        Me.RadioButton_25.UseVisualStyleBackColor = True
        Me.RadioButton_25.Visible = False
        '
        'RadioButton_24
        '
        Me.RadioButton_24.AutoSize = True
        Me.RadioButton_24.Location = New System.Drawing.Point(314, 76)
        Me.RadioButton_24.Name = "RadioButton_24"
        Me.RadioButton_24.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_24.TabIndex = 15
        Me.RadioButton_24.TabStop = True
        Me.RadioButton_24.Text = "24"
        Me.RadioButton_24.UseVisualStyleBackColor = True
        '
        'RadioButton_16
        '
        Me.RadioButton_16.AutoSize = True
        Me.RadioButton_16.Location = New System.Drawing.Point(314, 50)
        Me.RadioButton_16.Name = "RadioButton_16"
        Me.RadioButton_16.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_16.TabIndex = 15
        Me.RadioButton_16.TabStop = True
        Me.RadioButton_16.Text = "16"
        Me.RadioButton_16.UseVisualStyleBackColor = True
        '
        'RadioButton_23
        '
        Me.RadioButton_23.AutoSize = True
        Me.RadioButton_23.Location = New System.Drawing.Point(270, 76)
        Me.RadioButton_23.Name = "RadioButton_23"
        Me.RadioButton_23.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_23.TabIndex = 14
        Me.RadioButton_23.TabStop = True
        Me.RadioButton_23.Text = "23"
        Me.RadioButton_23.UseVisualStyleBackColor = True
        '
        'RadioButton_15
        '
        Me.RadioButton_15.AutoSize = True
        Me.RadioButton_15.Location = New System.Drawing.Point(270, 50)
        Me.RadioButton_15.Name = "RadioButton_15"
        Me.RadioButton_15.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_15.TabIndex = 14
        Me.RadioButton_15.TabStop = True
        Me.RadioButton_15.Text = "15"
        Me.RadioButton_15.UseVisualStyleBackColor = True
        '
        'RadioButton_22
        '
        Me.RadioButton_22.AutoSize = True
        Me.RadioButton_22.Location = New System.Drawing.Point(225, 76)
        Me.RadioButton_22.Name = "RadioButton_22"
        Me.RadioButton_22.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_22.TabIndex = 13
        Me.RadioButton_22.TabStop = True
        Me.RadioButton_22.Text = "22"
        Me.RadioButton_22.UseVisualStyleBackColor = True
        '
        'RadioButton_21
        '
        Me.RadioButton_21.AutoSize = True
        Me.RadioButton_21.Location = New System.Drawing.Point(183, 76)
        Me.RadioButton_21.Name = "RadioButton_21"
        Me.RadioButton_21.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_21.TabIndex = 12
        Me.RadioButton_21.TabStop = True
        Me.RadioButton_21.Text = "21"
        Me.RadioButton_21.UseVisualStyleBackColor = True
        '
        'RadioButton_14
        '
        Me.RadioButton_14.AutoSize = True
        Me.RadioButton_14.Location = New System.Drawing.Point(225, 50)
        Me.RadioButton_14.Name = "RadioButton_14"
        Me.RadioButton_14.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_14.TabIndex = 13
        Me.RadioButton_14.TabStop = True
        Me.RadioButton_14.Text = "14"
        Me.RadioButton_14.UseVisualStyleBackColor = True
        '
        'RadioButton_20
        '
        Me.RadioButton_20.AutoSize = True
        Me.RadioButton_20.Location = New System.Drawing.Point(140, 76)
        Me.RadioButton_20.Name = "RadioButton_20"
        Me.RadioButton_20.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_20.TabIndex = 11
        Me.RadioButton_20.TabStop = True
        Me.RadioButton_20.Text = "20"
        Me.RadioButton_20.UseVisualStyleBackColor = True
        '
        'RadioButton_13
        '
        Me.RadioButton_13.AutoSize = True
        Me.RadioButton_13.Location = New System.Drawing.Point(183, 50)
        Me.RadioButton_13.Name = "RadioButton_13"
        Me.RadioButton_13.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_13.TabIndex = 12
        Me.RadioButton_13.TabStop = True
        Me.RadioButton_13.Text = "13"
        Me.RadioButton_13.UseVisualStyleBackColor = True
        '
        'RadioButton_19
        '
        Me.RadioButton_19.AutoSize = True
        Me.RadioButton_19.Location = New System.Drawing.Point(100, 76)
        Me.RadioButton_19.Name = "RadioButton_19"
        Me.RadioButton_19.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_19.TabIndex = 10
        Me.RadioButton_19.TabStop = True
        Me.RadioButton_19.Text = "19"
        Me.RadioButton_19.UseVisualStyleBackColor = True
        '
        'RadioButton_12
        '
        Me.RadioButton_12.AutoSize = True
        Me.RadioButton_12.Location = New System.Drawing.Point(140, 50)
        Me.RadioButton_12.Name = "RadioButton_12"
        Me.RadioButton_12.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_12.TabIndex = 11
        Me.RadioButton_12.TabStop = True
        Me.RadioButton_12.Text = "12"
        Me.RadioButton_12.UseVisualStyleBackColor = True
        '
        'RadioButton_18
        '
        Me.RadioButton_18.AutoSize = True
        Me.RadioButton_18.Location = New System.Drawing.Point(55, 76)
        Me.RadioButton_18.Name = "RadioButton_18"
        Me.RadioButton_18.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_18.TabIndex = 9
        Me.RadioButton_18.TabStop = True
        Me.RadioButton_18.Text = "18"
        Me.RadioButton_18.UseVisualStyleBackColor = True
        '
        'RadioButton_11
        '
        Me.RadioButton_11.AutoSize = True
        Me.RadioButton_11.Location = New System.Drawing.Point(100, 50)
        Me.RadioButton_11.Name = "RadioButton_11"
        Me.RadioButton_11.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_11.TabIndex = 10
        Me.RadioButton_11.TabStop = True
        Me.RadioButton_11.Text = "11"
        Me.RadioButton_11.UseVisualStyleBackColor = True
        '
        'RadioButton_17
        '
        Me.RadioButton_17.AutoSize = True
        Me.RadioButton_17.Location = New System.Drawing.Point(7, 76)
        Me.RadioButton_17.Name = "RadioButton_17"
        Me.RadioButton_17.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_17.TabIndex = 8
        Me.RadioButton_17.TabStop = True
        Me.RadioButton_17.Text = "17"
        Me.RadioButton_17.UseVisualStyleBackColor = True
        '
        'RadioButton_10
        '
        Me.RadioButton_10.AutoSize = True
        Me.RadioButton_10.Location = New System.Drawing.Point(55, 50)
        Me.RadioButton_10.Name = "RadioButton_10"
        Me.RadioButton_10.Size = New System.Drawing.Size(42, 20)
        Me.RadioButton_10.TabIndex = 9
        Me.RadioButton_10.TabStop = True
        Me.RadioButton_10.Text = "10"
        Me.RadioButton_10.UseVisualStyleBackColor = True
        '
        'RadioButton_9
        '
        Me.RadioButton_9.AutoSize = True
        Me.RadioButton_9.Location = New System.Drawing.Point(7, 50)
        Me.RadioButton_9.Name = "RadioButton_9"
        Me.RadioButton_9.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_9.TabIndex = 8
        Me.RadioButton_9.TabStop = True
        Me.RadioButton_9.Text = "9"
        Me.RadioButton_9.UseVisualStyleBackColor = True
        '
        'RadioButton_8
        '
        Me.RadioButton_8.AutoSize = True
        Me.RadioButton_8.Location = New System.Drawing.Point(316, 25)
        Me.RadioButton_8.Name = "RadioButton_8"
        Me.RadioButton_8.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_8.TabIndex = 7
        Me.RadioButton_8.TabStop = True
        Me.RadioButton_8.Text = "8"
        Me.RadioButton_8.UseVisualStyleBackColor = True
        '
        'RadioButton_7
        '
        Me.RadioButton_7.AutoSize = True
        Me.RadioButton_7.Location = New System.Drawing.Point(272, 25)
        Me.RadioButton_7.Name = "RadioButton_7"
        Me.RadioButton_7.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_7.TabIndex = 6
        Me.RadioButton_7.TabStop = True
        Me.RadioButton_7.Text = "7"
        Me.RadioButton_7.UseVisualStyleBackColor = True
        '
        'RadioButton_6
        '
        Me.RadioButton_6.AutoSize = True
        Me.RadioButton_6.Location = New System.Drawing.Point(227, 25)
        Me.RadioButton_6.Name = "RadioButton_6"
        Me.RadioButton_6.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_6.TabIndex = 5
        Me.RadioButton_6.TabStop = True
        Me.RadioButton_6.Text = "6"
        Me.RadioButton_6.UseVisualStyleBackColor = True
        '
        'RadioButton_5
        '
        Me.RadioButton_5.AutoSize = True
        Me.RadioButton_5.Location = New System.Drawing.Point(185, 25)
        Me.RadioButton_5.Name = "RadioButton_5"
        Me.RadioButton_5.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_5.TabIndex = 4
        Me.RadioButton_5.TabStop = True
        Me.RadioButton_5.Text = "5"
        Me.RadioButton_5.UseVisualStyleBackColor = True
        '
        'RadioButton_4
        '
        Me.RadioButton_4.AutoSize = True
        Me.RadioButton_4.Location = New System.Drawing.Point(142, 25)
        Me.RadioButton_4.Name = "RadioButton_4"
        Me.RadioButton_4.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_4.TabIndex = 3
        Me.RadioButton_4.TabStop = True
        Me.RadioButton_4.Text = "4"
        Me.RadioButton_4.UseVisualStyleBackColor = True
        '
        'RadioButton_3
        '
        Me.RadioButton_3.AutoSize = True
        Me.RadioButton_3.Location = New System.Drawing.Point(102, 25)
        Me.RadioButton_3.Name = "RadioButton_3"
        Me.RadioButton_3.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_3.TabIndex = 2
        Me.RadioButton_3.TabStop = True
        Me.RadioButton_3.Text = "3"
        Me.RadioButton_3.UseVisualStyleBackColor = True
        '
        'RadioButton_2
        '
        Me.RadioButton_2.AutoSize = True
        Me.RadioButton_2.Location = New System.Drawing.Point(57, 25)
        Me.RadioButton_2.Name = "RadioButton_2"
        Me.RadioButton_2.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_2.TabIndex = 1
        Me.RadioButton_2.TabStop = True
        Me.RadioButton_2.Text = "2"
        Me.RadioButton_2.UseVisualStyleBackColor = True
        '
        'RadioButton_1
        '
        Me.RadioButton_1.AutoSize = True
        Me.RadioButton_1.Location = New System.Drawing.Point(9, 25)
        Me.RadioButton_1.Name = "RadioButton_1"
        Me.RadioButton_1.Size = New System.Drawing.Size(34, 20)
        Me.RadioButton_1.TabIndex = 0
        Me.RadioButton_1.TabStop = True
        Me.RadioButton_1.Text = "1"
        Me.RadioButton_1.UseVisualStyleBackColor = True
        '
        'TabPage_timers_set
        '
        Me.TabPage_timers_set.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_timers_set.Controls.Add(Me.ComboBox_sample)
        Me.TabPage_timers_set.Controls.Add(Me.Label_sample)
        Me.TabPage_timers_set.Controls.Add(Me.ComboBox_settime)
        Me.TabPage_timers_set.Controls.Add(Me.ComboBox_f)
        Me.TabPage_timers_set.Controls.Add(Me.Label_f)
        Me.TabPage_timers_set.Controls.Add(Me.Button_timer)
        Me.TabPage_timers_set.Controls.Add(Me.Label3)
        Me.TabPage_timers_set.Controls.Add(Me.Label_ms)
        Me.TabPage_timers_set.Controls.Add(Me.Label_settime)
        Me.TabPage_timers_set.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_timers_set.Name = "TabPage_timers_set"
        Me.TabPage_timers_set.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_timers_set.Size = New System.Drawing.Size(372, 464)
        Me.TabPage_timers_set.TabIndex = 1
        Me.TabPage_timers_set.Text = "保留"
        '
        'ComboBox_sample
        '
        Me.ComboBox_sample.FormattingEnabled = True
        Me.ComboBox_sample.Items.AddRange(New Object() {"关闭", "开启"})
        Me.ComboBox_sample.Location = New System.Drawing.Point(157, 128)
        Me.ComboBox_sample.Name = "ComboBox_sample"
        Me.ComboBox_sample.Size = New System.Drawing.Size(100, 24)
        Me.ComboBox_sample.TabIndex = 9
        Me.ComboBox_sample.Visible = False
        '
        'Label_sample
        '
        Me.Label_sample.AutoSize = True
        Me.Label_sample.Location = New System.Drawing.Point(8, 131)
        Me.Label_sample.Name = "Label_sample"
        Me.Label_sample.Size = New System.Drawing.Size(104, 16)
        Me.Label_sample.TabIndex = 8
        Me.Label_sample.Text = "采样率设置："
        Me.Label_sample.Visible = False
        '
        'ComboBox_settime
        '
        Me.ComboBox_settime.FormattingEnabled = True
        Me.ComboBox_settime.Items.AddRange(New Object() {"568", "284", "69", "35"})
        Me.ComboBox_settime.Location = New System.Drawing.Point(157, 12)
        Me.ComboBox_settime.Name = "ComboBox_settime"
        Me.ComboBox_settime.Size = New System.Drawing.Size(100, 24)
        Me.ComboBox_settime.TabIndex = 7
        Me.ComboBox_settime.Visible = False
        '
        'ComboBox_f
        '
        Me.ComboBox_f.FormattingEnabled = True
        Me.ComboBox_f.Items.AddRange(New Object() {"关闭", "开启"})
        Me.ComboBox_f.Location = New System.Drawing.Point(157, 84)
        Me.ComboBox_f.Name = "ComboBox_f"
        Me.ComboBox_f.Size = New System.Drawing.Size(100, 24)
        Me.ComboBox_f.TabIndex = 6
        Me.ComboBox_f.Visible = False
        '
        'Label_f
        '
        Me.Label_f.AutoSize = True
        Me.Label_f.Location = New System.Drawing.Point(8, 87)
        Me.Label_f.Name = "Label_f"
        Me.Label_f.Size = New System.Drawing.Size(136, 16)
        Me.Label_f.TabIndex = 5
        Me.Label_f.Text = "采样周期自适应："
        Me.Label_f.Visible = False
        '
        'Button_timer
        '
        Me.Button_timer.BackColor = System.Drawing.Color.Red
        Me.Button_timer.Location = New System.Drawing.Point(157, 177)
        Me.Button_timer.Name = "Button_timer"
        Me.Button_timer.Size = New System.Drawing.Size(75, 28)
        Me.Button_timer.TabIndex = 4
        Me.Button_timer.Text = "设置"
        Me.Button_timer.UseVisualStyleBackColor = False
        Me.Button_timer.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(58, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 3
        '
        'Label_ms
        '
        Me.Label_ms.AutoSize = True
        Me.Label_ms.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_ms.Location = New System.Drawing.Point(263, 39)
        Me.Label_ms.Name = "Label_ms"
        Me.Label_ms.Size = New System.Drawing.Size(29, 20)
        Me.Label_ms.TabIndex = 2
        Me.Label_ms.Text = "mS"
        Me.Label_ms.Visible = False
        '
        'Label_settime
        '
        Me.Label_settime.AutoSize = True
        Me.Label_settime.Location = New System.Drawing.Point(8, 42)
        Me.Label_settime.Name = "Label_settime"
        Me.Label_settime.Size = New System.Drawing.Size(120, 16)
        Me.Label_settime.TabIndex = 1
        Me.Label_settime.Text = "响应时间设置："
        Me.Label_settime.Visible = False
        '
        'set_addr_baud
        '
        Me.set_addr_baud.BackColor = System.Drawing.Color.Honeydew
        Me.set_addr_baud.Controls.Add(Me.TextBoxRecieve)
        Me.set_addr_baud.Controls.Add(Me.ComboBox_stopbit)
        Me.set_addr_baud.Controls.Add(Me.set_stop_label)
        Me.set_addr_baud.Controls.Add(Me.Button_addr_baud)
        Me.set_addr_baud.Controls.Add(Me.ComboBox_Parity)
        Me.set_addr_baud.Controls.Add(Me.set_Parity_label)
        Me.set_addr_baud.Controls.Add(Me.ComboBox_baud)
        Me.set_addr_baud.Controls.Add(Me.set_baud)
        Me.set_addr_baud.Controls.Add(Me.ComboBox_addr)
        Me.set_addr_baud.Controls.Add(Me.set_addr_label)
        Me.set_addr_baud.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.set_addr_baud.Location = New System.Drawing.Point(4, 26)
        Me.set_addr_baud.Name = "set_addr_baud"
        Me.set_addr_baud.Padding = New System.Windows.Forms.Padding(3)
        Me.set_addr_baud.Size = New System.Drawing.Size(372, 464)
        Me.set_addr_baud.TabIndex = 0
        Me.set_addr_baud.Text = "地址、波特率设置"
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Location = New System.Drawing.Point(8, 249)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(344, 96)
        Me.TextBoxRecieve.TabIndex = 8
        Me.TextBoxRecieve.Text = ""
        '
        'ComboBox_stopbit
        '
        Me.ComboBox_stopbit.FormattingEnabled = True
        Me.ComboBox_stopbit.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox_stopbit.Location = New System.Drawing.Point(113, 134)
        Me.ComboBox_stopbit.Name = "ComboBox_stopbit"
        Me.ComboBox_stopbit.Size = New System.Drawing.Size(121, 24)
        Me.ComboBox_stopbit.TabIndex = 7
        '
        'set_stop_label
        '
        Me.set_stop_label.AutoSize = True
        Me.set_stop_label.Location = New System.Drawing.Point(35, 137)
        Me.set_stop_label.Name = "set_stop_label"
        Me.set_stop_label.Size = New System.Drawing.Size(72, 16)
        Me.set_stop_label.TabIndex = 6
        Me.set_stop_label.Text = "停止位："
        '
        'Button_addr_baud
        '
        Me.Button_addr_baud.BackColor = System.Drawing.Color.Red
        Me.Button_addr_baud.Location = New System.Drawing.Point(129, 173)
        Me.Button_addr_baud.Name = "Button_addr_baud"
        Me.Button_addr_baud.Size = New System.Drawing.Size(88, 30)
        Me.Button_addr_baud.TabIndex = 1
        Me.Button_addr_baud.Text = "设置"
        Me.Button_addr_baud.UseVisualStyleBackColor = False
        '
        'ComboBox_Parity
        '
        Me.ComboBox_Parity.FormattingEnabled = True
        Me.ComboBox_Parity.Items.AddRange(New Object() {"无校验", "奇校验", "偶校验"})
        Me.ComboBox_Parity.Location = New System.Drawing.Point(113, 97)
        Me.ComboBox_Parity.Name = "ComboBox_Parity"
        Me.ComboBox_Parity.Size = New System.Drawing.Size(121, 24)
        Me.ComboBox_Parity.TabIndex = 5
        '
        'set_Parity_label
        '
        Me.set_Parity_label.AutoSize = True
        Me.set_Parity_label.Location = New System.Drawing.Point(35, 100)
        Me.set_Parity_label.Name = "set_Parity_label"
        Me.set_Parity_label.Size = New System.Drawing.Size(64, 16)
        Me.set_Parity_label.TabIndex = 4
        Me.set_Parity_label.Text = "校验位:"
        '
        'ComboBox_baud
        '
        Me.ComboBox_baud.FormattingEnabled = True
        Me.ComboBox_baud.Items.AddRange(New Object() {"115200", "9600", "19200", "38000", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.ComboBox_baud.Location = New System.Drawing.Point(113, 59)
        Me.ComboBox_baud.Name = "ComboBox_baud"
        Me.ComboBox_baud.Size = New System.Drawing.Size(121, 24)
        Me.ComboBox_baud.TabIndex = 3
        '
        'set_baud
        '
        Me.set_baud.AutoSize = True
        Me.set_baud.Location = New System.Drawing.Point(35, 62)
        Me.set_baud.Name = "set_baud"
        Me.set_baud.Size = New System.Drawing.Size(72, 16)
        Me.set_baud.TabIndex = 2
        Me.set_baud.Text = "波特率："
        '
        'ComboBox_addr
        '
        Me.ComboBox_addr.FormattingEnabled = True
        Me.ComboBox_addr.Location = New System.Drawing.Point(113, 19)
        Me.ComboBox_addr.Name = "ComboBox_addr"
        Me.ComboBox_addr.Size = New System.Drawing.Size(121, 24)
        Me.ComboBox_addr.TabIndex = 1
        '
        'set_addr_label
        '
        Me.set_addr_label.AutoSize = True
        Me.set_addr_label.Location = New System.Drawing.Point(35, 22)
        Me.set_addr_label.Name = "set_addr_label"
        Me.set_addr_label.Size = New System.Drawing.Size(56, 16)
        Me.set_addr_label.TabIndex = 0
        Me.set_addr_label.Text = "地址："
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.set_addr_baud)
        Me.TabControl1.Controls.Add(Me.TabPage_timers_set)
        Me.TabControl1.Controls.Add(Me.TabPage_set_produce1)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(380, 494)
        Me.TabControl1.TabIndex = 0
        '
        'set_produce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(380, 496)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "set_produce"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "产品设置"
        Me.TabPage_set_produce1.ResumeLayout(False)
        Me.GroupBox_sign.ResumeLayout(False)
        Me.GroupBox_sign.PerformLayout()
        Me.GroupBox_produce.ResumeLayout(False)
        Me.GroupBox_produce.PerformLayout()
        Me.GroupBox_channal.ResumeLayout(False)
        Me.GroupBox_channal.PerformLayout()
        Me.TabPage_timers_set.ResumeLayout(False)
        Me.TabPage_timers_set.PerformLayout()
        Me.set_addr_baud.ResumeLayout(False)
        Me.set_addr_baud.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage_set_produce1 As System.Windows.Forms.TabPage
    Friend WithEvents Button_protuce As System.Windows.Forms.Button
    Friend WithEvents GroupBox_produce As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_DC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_AC As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_channal As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage_timers_set As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_settime As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_f As System.Windows.Forms.ComboBox
    Friend WithEvents Label_f As System.Windows.Forms.Label
    Friend WithEvents Button_timer As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_ms As System.Windows.Forms.Label
    Friend WithEvents Label_settime As System.Windows.Forms.Label
    Friend WithEvents set_addr_baud As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxRecieve As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox_stopbit As System.Windows.Forms.ComboBox
    Friend WithEvents set_stop_label As System.Windows.Forms.Label
    Friend WithEvents Button_addr_baud As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Parity As System.Windows.Forms.ComboBox
    Friend WithEvents set_Parity_label As System.Windows.Forms.Label
    Friend WithEvents ComboBox_baud As System.Windows.Forms.ComboBox
    Friend WithEvents set_baud As System.Windows.Forms.Label
    Friend WithEvents ComboBox_addr As System.Windows.Forms.ComboBox
    Friend WithEvents set_addr_label As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox_sign As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_H As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_P As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_U As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_I As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ADC As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox_sample As System.Windows.Forms.ComboBox
    Friend WithEvents Label_sample As System.Windows.Forms.Label
    Friend WithEvents RadioButton_32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_5 As System.Windows.Forms.RadioButton
End Class
