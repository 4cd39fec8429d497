Partial Class AG4C
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Label99 = New System.Windows.Forms.Label
        Me.GroupBox_PA = New System.Windows.Forms.GroupBox
        Me.TextBox_avgpa = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox_minpa = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.TextBox_maxpa = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.GroupBox_F = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox_avgf = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox_minf = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox_maxf = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.GroupBox_PF = New System.Windows.Forms.GroupBox
        Me.TextBox_avgpf = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox_minpf = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox_maxpf = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.GroupBox_S = New System.Windows.Forms.GroupBox
        Me.TextBox_avgs = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox_mins = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox_maxs = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox_Q = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox_avgq = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox_minq = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox_maxq = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.GroupBox_P = New System.Windows.Forms.GroupBox
        Me.TextBox_avgp = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox_minp = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox_maxp = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Button_range = New System.Windows.Forms.Button
        Me.Button_CUT_ZERO = New System.Windows.Forms.Button
        Me.Button_eng_cls = New System.Windows.Forms.Button
        Me.Button_SAMPLE_TIME = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox_vrange = New System.Windows.Forms.TextBox
        Me.Button_zero = New System.Windows.Forms.Button
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox
        Me.Button_max = New System.Windows.Forms.Button
        Me.Button_hand_cal = New System.Windows.Forms.Button
        Me.Button_init = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton_IC = New System.Windows.Forms.RadioButton
        Me.RadioButton_IB = New System.Windows.Forms.RadioButton
        Me.RadioButton_IA = New System.Windows.Forms.RadioButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox_VB = New System.Windows.Forms.TextBox
        Me.TextBox_IA = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_VA = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_sendtime = New System.Windows.Forms.TextBox
        Me.CheckBox_sendtime = New System.Windows.Forms.CheckBox
        Me.GroupBox_display = New System.Windows.Forms.GroupBox
        Me.RadioButton_dt = New System.Windows.Forms.RadioButton
        Me.RadioButton_jt = New System.Windows.Forms.RadioButton
        Me.GroupBox_IC = New System.Windows.Forms.GroupBox
        Me.TextBox_avgic = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox_minic = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox_maxic = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox_IB = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox_avgib = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox_minib = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox_maxib = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox_IA = New System.Windows.Forms.GroupBox
        Me.TextBox_avgia = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_minia = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_maxia = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button_clr_zero = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox_calt_count = New System.Windows.Forms.TextBox
        Me.CheckBox_en_calt_count = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RichTextBox_receive = New System.Windows.Forms.RichTextBox
        Me.Button_receive_box = New System.Windows.Forms.Button
        Me.Button_clr_count = New System.Windows.Forms.Button
        Me.TextBox_error_count = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_receive_count = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox_send_count = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button_save_receive = New System.Windows.Forms.Button
        Me.Button_display_receive = New System.Windows.Forms.Button
        Me.GroupBox_A = New System.Windows.Forms.GroupBox
        Me.GroupBox_B = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox_PFB = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox_SB = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox_QB = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox_PB = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox_IB = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox_PFA = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox_SA = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox_QA = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_PA = New System.Windows.Forms.TextBox
        Me.GroupBox_ALL = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox_NKWH = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox_F = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox_PF = New System.Windows.Forms.TextBox
        Me.TextBox_FKWH = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox_S = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox_Q = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox_P = New System.Windows.Forms.TextBox
        Me.GroupBox_C = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox_PFC = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox_SC = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox_QC = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox_PC = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox_VC = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox_IC = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox_NKVAH = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox_FKVAH = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox_irange = New System.Windows.Forms.TextBox
        Me.RadioButton_VC = New System.Windows.Forms.RadioButton
        Me.RadioButton_VB = New System.Windows.Forms.RadioButton
        Me.Button_phase = New System.Windows.Forms.Button
        Me.RadioButton_VA = New System.Windows.Forms.RadioButton
        Me.RadioButton_PHA = New System.Windows.Forms.RadioButton
        Me.RadioButton_PHC = New System.Windows.Forms.RadioButton
        Me.RadioButton_PHB = New System.Windows.Forms.RadioButton
        Me.Button_energy = New System.Windows.Forms.Button
        Me.Button_init_energy = New System.Windows.Forms.Button
        Me.GroupBox_VC = New System.Windows.Forms.GroupBox
        Me.TextBox_avgvc = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox_minvc = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox_maxvc = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox_VB = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox_avgvb = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox_minvb = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox_maxvb = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox_VA = New System.Windows.Forms.GroupBox
        Me.TextBox_avgva = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox_minva = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox_maxva = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox_QC = New System.Windows.Forms.GroupBox
        Me.TextBox_avgqc = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox_minqc = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox_maxqc = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox_QB = New System.Windows.Forms.GroupBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.TextBox_avgqb = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.TextBox_minqb = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.TextBox_maxqb = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.GroupBox_QA = New System.Windows.Forms.GroupBox
        Me.TextBox_avgqa = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBox_minqa = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TextBox_maxqa = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.GroupBox_PC = New System.Windows.Forms.GroupBox
        Me.TextBox_avgpc = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextBox_minpc = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.TextBox_maxpc = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox_PB = New System.Windows.Forms.GroupBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.TextBox_avgpb = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextBox_minpb = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.TextBox_maxpb = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox_ALL.SuspendLayout()
        Me.GroupBox_C.SuspendLayout()
        Me.GroupBox_B.SuspendLayout()
        Me.GroupBox_A.SuspendLayout()
        Me.GroupBox_display.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox_QC.SuspendLayout()
        Me.GroupBox_QB.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox_QA.SuspendLayout()
        Me.GroupBox_PC.SuspendLayout()
        Me.GroupBox_PB.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox_PA.SuspendLayout()
        Me.GroupBox_VC.SuspendLayout()
        Me.GroupBox_F.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox_PF.SuspendLayout()
        Me.GroupBox_S.SuspendLayout()
        Me.GroupBox_VB.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox_Q.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox_VA.SuspendLayout()
        Me.GroupBox_P.SuspendLayout()
        Me.GroupBox_IC.SuspendLayout()
        Me.GroupBox_IB.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox_IA.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1233, 589)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button_eng_cls)
        Me.TabPage1.Controls.Add(Me.Button_CUT_ZERO)
        Me.TabPage1.Controls.Add(Me.Button_SAMPLE_TIME)
        Me.TabPage1.Controls.Add(Me.Button_range)
        Me.TabPage1.Controls.Add(Me.Button_energy)
        Me.TabPage1.Controls.Add(Me.Button_init_energy)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button_hand_cal)
        Me.TabPage1.Controls.Add(Me.Button_init)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage1.Controls.Add(Me.Button_phase)
        Me.TabPage1.Controls.Add(Me.Button_max)
        Me.TabPage1.Controls.Add(Me.Button_zero)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBox_irange)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.TextBox_vrange)
        Me.TabPage1.Controls.Add(Me.GroupBox_ALL)
        Me.TabPage1.Controls.Add(Me.GroupBox_C)
        Me.TabPage1.Controls.Add(Me.GroupBox_B)
        Me.TabPage1.Controls.Add(Me.GroupBox_A)
        Me.TabPage1.Controls.Add(Me.GroupBox_display)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 30)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1225, 555)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "显示"
        '
        'Button_eng_cls
        '
        Me.Button_eng_cls.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_eng_cls.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_eng_cls.Location = New System.Drawing.Point(711, 462)
        Me.Button_eng_cls.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_eng_cls.Name = "Button_eng_cls"
        Me.Button_eng_cls.Size = New System.Drawing.Size(150, 29)
        Me.Button_eng_cls.TabIndex = 53
        Me.Button_eng_cls.Text = "电流清道"
        Me.Button_eng_cls.UseVisualStyleBackColor = False
        '
        'Button_CUT_ZERO
        '
        Me.Button_CUT_ZERO.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_CUT_ZERO.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_CUT_ZERO.Location = New System.Drawing.Point(610, 462)
        Me.Button_CUT_ZERO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_CUT_ZERO.Name = "Button_CUT_ZERO"
        Me.Button_CUT_ZERO.Size = New System.Drawing.Size(93, 29)
        Me.Button_CUT_ZERO.TabIndex = 52
        Me.Button_CUT_ZERO.Text = "零点屏蔽"
        Me.Button_CUT_ZERO.UseVisualStyleBackColor = False
        '
        'Button_SAMPLE_TIME
        '
        Me.Button_SAMPLE_TIME.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_SAMPLE_TIME.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_SAMPLE_TIME.Location = New System.Drawing.Point(479, 462)
        Me.Button_SAMPLE_TIME.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_SAMPLE_TIME.Name = "Button_SAMPLE_TIME"
        Me.Button_SAMPLE_TIME.Size = New System.Drawing.Size(123, 29)
        Me.Button_SAMPLE_TIME.TabIndex = 51
        Me.Button_SAMPLE_TIME.Text = "响应时间"
        Me.Button_SAMPLE_TIME.UseVisualStyleBackColor = False
        '
        'Button_range
        '
        Me.Button_range.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_range.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_range.Location = New System.Drawing.Point(711, 426)
        Me.Button_range.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_range.Name = "Button_range"
        Me.Button_range.Size = New System.Drawing.Size(150, 29)
        Me.Button_range.TabIndex = 50
        Me.Button_range.Text = "量程设置"
        Me.Button_range.UseVisualStyleBackColor = False
        '
        'Button_energy
        '
        Me.Button_energy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_energy.Location = New System.Drawing.Point(610, 426)
        Me.Button_energy.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_energy.Name = "Button_energy"
        Me.Button_energy.Size = New System.Drawing.Size(93, 29)
        Me.Button_energy.TabIndex = 49
        Me.Button_energy.Text = "电能清零"
        Me.Button_energy.UseVisualStyleBackColor = False
        '
        'Button_init_energy
        '
        Me.Button_init_energy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_init_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init_energy.Location = New System.Drawing.Point(479, 426)
        Me.Button_init_energy.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_init_energy.Name = "Button_init_energy"
        Me.Button_init_energy.Size = New System.Drawing.Size(123, 29)
        Me.Button_init_energy.TabIndex = 48
        Me.Button_init_energy.Text = "相位初始化"
        Me.Button_init_energy.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(711, 390)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 29)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "额定值输入校准"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(610, 390)
        Me.Button_hand_cal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(93, 29)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(479, 390)
        Me.Button_init.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(123, 29)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(352, 426)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 29)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxRecieve.Location = New System.Drawing.Point(4, 426)
        Me.TextBoxRecieve.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(340, 119)
        Me.TextBoxRecieve.TabIndex = 10
        Me.TextBoxRecieve.Text = ""
        '
        'Button_phase
        '
        Me.Button_phase.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_phase.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_phase.Location = New System.Drawing.Point(332, 390)
        Me.Button_phase.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_phase.Name = "Button_phase"
        Me.Button_phase.Size = New System.Drawing.Size(140, 29)
        Me.Button_phase.TabIndex = 34
        Me.Button_phase.Text = "相位校准"
        Me.Button_phase.UseVisualStyleBackColor = False
        '
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(169, 390)
        Me.Button_max.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(140, 29)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(8, 390)
        Me.Button_zero.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(115, 29)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点校准"
        Me.Button_zero.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.RadioButton_VA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHC)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(869, 386)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(351, 141)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "单路校准"
        '
        'RadioButton_VA
        '
        Me.RadioButton_VA.AutoSize = True
        Me.RadioButton_VA.Checked = True
        Me.RadioButton_VA.Location = New System.Drawing.Point(16, 30)
        Me.RadioButton_VA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_VA.Name = "RadioButton_VA"
        Me.RadioButton_VA.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_VA.TabIndex = 18
        Me.RadioButton_VA.TabStop = True
        Me.RadioButton_VA.Text = "A路电压"
        Me.RadioButton_VA.UseVisualStyleBackColor = True
        '
        'RadioButton_VB
        '
        Me.RadioButton_VB.AutoSize = True
        Me.RadioButton_VB.Location = New System.Drawing.Point(128, 30)
        Me.RadioButton_VB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_VB.Name = "RadioButton_VB"
        Me.RadioButton_VB.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_VB.TabIndex = 19
        Me.RadioButton_VB.TabStop = True
        Me.RadioButton_VB.Text = "B路电压"
        Me.RadioButton_VB.UseVisualStyleBackColor = True
        '
        'RadioButton_VC
        '
        Me.RadioButton_VC.AutoSize = True
        Me.RadioButton_VC.Location = New System.Drawing.Point(240, 30)
        Me.RadioButton_VC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_VC.Name = "RadioButton_VC"
        Me.RadioButton_VC.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_VC.TabIndex = 20
        Me.RadioButton_VC.TabStop = True
        Me.RadioButton_VC.Text = "C路电压"
        Me.RadioButton_VC.UseVisualStyleBackColor = True
        '
        'RadioButton_IA
        '
        Me.RadioButton_IA.AutoSize = True
        Me.RadioButton_IA.Location = New System.Drawing.Point(16, 66)
        Me.RadioButton_IA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_IA.Name = "RadioButton_IA"
        Me.RadioButton_IA.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_IA.TabIndex = 21
        Me.RadioButton_IA.TabStop = True
        Me.RadioButton_IA.Text = "A路电流"
        Me.RadioButton_IA.UseVisualStyleBackColor = True
        '
        'RadioButton_IB
        '
        Me.RadioButton_IB.AutoSize = True
        Me.RadioButton_IB.Location = New System.Drawing.Point(128, 66)
        Me.RadioButton_IB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_IB.Name = "RadioButton_IB"
        Me.RadioButton_IB.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_IB.TabIndex = 22
        Me.RadioButton_IB.TabStop = True
        Me.RadioButton_IB.Text = "B路电流"
        Me.RadioButton_IB.UseVisualStyleBackColor = True
        '
        'RadioButton_IC
        '
        Me.RadioButton_IC.AutoSize = True
        Me.RadioButton_IC.Location = New System.Drawing.Point(240, 66)
        Me.RadioButton_IC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_IC.Name = "RadioButton_IC"
        Me.RadioButton_IC.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_IC.TabIndex = 23
        Me.RadioButton_IC.TabStop = True
        Me.RadioButton_IC.Text = "C路电流"
        Me.RadioButton_IC.UseVisualStyleBackColor = True
        '
        'RadioButton_PHA
        '
        Me.RadioButton_PHA.AutoSize = True
        Me.RadioButton_PHA.Location = New System.Drawing.Point(16, 102)
        Me.RadioButton_PHA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_PHA.Name = "RadioButton_PHA"
        Me.RadioButton_PHA.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_PHA.TabIndex = 24
        Me.RadioButton_PHA.TabStop = True
        Me.RadioButton_PHA.Text = "A路相位"
        Me.RadioButton_PHA.UseVisualStyleBackColor = True
        '
        'RadioButton_PHB
        '
        Me.RadioButton_PHB.AutoSize = True
        Me.RadioButton_PHB.Location = New System.Drawing.Point(128, 102)
        Me.RadioButton_PHB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_PHB.Name = "RadioButton_PHB"
        Me.RadioButton_PHB.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_PHB.TabIndex = 25
        Me.RadioButton_PHB.TabStop = True
        Me.RadioButton_PHB.Text = "B路相位"
        Me.RadioButton_PHB.UseVisualStyleBackColor = True
        '
        'RadioButton_PHC
        '
        Me.RadioButton_PHC.AutoSize = True
        Me.RadioButton_PHC.Location = New System.Drawing.Point(240, 102)
        Me.RadioButton_PHC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_PHC.Name = "RadioButton_PHC"
        Me.RadioButton_PHC.Size = New System.Drawing.Size(98, 22)
        Me.RadioButton_PHC.TabIndex = 26
        Me.RadioButton_PHC.TabStop = True
        Me.RadioButton_PHC.Text = "C路相位"
        Me.RadioButton_PHC.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(125, 316)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(171, 33)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(379, 272)
        Me.TextBox_irange.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "1"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Honeydew
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(253, 276)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 20)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        '
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(136, 271)
        Me.TextBox_vrange.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_ALL
        '
        Me.GroupBox_ALL.Controls.Add(Me.Label55)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_P)
        Me.GroupBox_ALL.Controls.Add(Me.Label54)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_Q)
        Me.GroupBox_ALL.Controls.Add(Me.Label53)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_S)
        Me.GroupBox_ALL.Controls.Add(Me.Label51)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_PF)
        Me.GroupBox_ALL.Controls.Add(Me.Label50)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_F)
        Me.GroupBox_ALL.Controls.Add(Me.Label52)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_FKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label49)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label31)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_FKVAH)
        Me.GroupBox_ALL.Controls.Add(Me.Label29)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKVAH)
        Me.GroupBox_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_ALL.Location = New System.Drawing.Point(845, 4)
        Me.GroupBox_ALL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_ALL.Name = "GroupBox_ALL"
        Me.GroupBox_ALL.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_ALL.Size = New System.Drawing.Size(355, 356)
        Me.GroupBox_ALL.TabIndex = 31
        Me.GroupBox_ALL.TabStop = False
        Me.GroupBox_ALL.Text = "总和"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Honeydew
        Me.Label55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label55.Location = New System.Drawing.Point(12, 24)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(119, 20)
        Me.Label55.TabIndex = 23
        Me.Label55.Text = "有功功率P："
        '
        'TextBox_P
        '
        Me.TextBox_P.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P.Location = New System.Drawing.Point(180, 20)
        Me.TextBox_P.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_P.Name = "TextBox_P"
        Me.TextBox_P.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_P.TabIndex = 24
        Me.TextBox_P.Text = "0"
        Me.TextBox_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Honeydew
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label54.Location = New System.Drawing.Point(12, 61)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(119, 20)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "无功功率Q："
        '
        'TextBox_Q
        '
        Me.TextBox_Q.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q.Location = New System.Drawing.Point(180, 57)
        Me.TextBox_Q.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Q.Name = "TextBox_Q"
        Me.TextBox_Q.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_Q.TabIndex = 26
        Me.TextBox_Q.Text = "0"
        Me.TextBox_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Honeydew
        Me.Label53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label53.Location = New System.Drawing.Point(12, 98)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(119, 20)
        Me.Label53.TabIndex = 27
        Me.Label53.Text = "视在功率S："
        '
        'TextBox_S
        '
        Me.TextBox_S.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S.Location = New System.Drawing.Point(180, 94)
        Me.TextBox_S.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_S.Name = "TextBox_S"
        Me.TextBox_S.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_S.TabIndex = 28
        Me.TextBox_S.Text = "0"
        Me.TextBox_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Honeydew
        Me.Label51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label51.Location = New System.Drawing.Point(12, 135)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(129, 20)
        Me.Label51.TabIndex = 29
        Me.Label51.Text = "功率因数PF："
        '
        'TextBox_PF
        '
        Me.TextBox_PF.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF.Location = New System.Drawing.Point(180, 131)
        Me.TextBox_PF.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PF.Name = "TextBox_PF"
        Me.TextBox_PF.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_PF.TabIndex = 30
        Me.TextBox_PF.Text = "0"
        Me.TextBox_PF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Honeydew
        Me.Label50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.Location = New System.Drawing.Point(12, 172)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(79, 20)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "频率F："
        '
        'TextBox_F
        '
        Me.TextBox_F.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F.Location = New System.Drawing.Point(180, 168)
        Me.TextBox_F.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_F.Name = "TextBox_F"
        Me.TextBox_F.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_F.TabIndex = 32
        Me.TextBox_F.Text = "0"
        Me.TextBox_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Honeydew
        Me.Label52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label52.Location = New System.Drawing.Point(12, 209)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(149, 20)
        Me.Label52.TabIndex = 33
        Me.Label52.Text = "正向有功电能："
        '
        'TextBox_FKWH
        '
        Me.TextBox_FKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH.Location = New System.Drawing.Point(180, 205)
        Me.TextBox_FKWH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_FKWH.Name = "TextBox_FKWH"
        Me.TextBox_FKWH.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_FKWH.TabIndex = 34
        Me.TextBox_FKWH.Text = "0"
        Me.TextBox_FKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Honeydew
        Me.Label49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label49.Location = New System.Drawing.Point(12, 246)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(149, 20)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "反向有功电能："
        '
        'TextBox_NKWH
        '
        Me.TextBox_NKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH.Location = New System.Drawing.Point(180, 242)
        Me.TextBox_NKWH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_NKWH.Name = "TextBox_NKWH"
        Me.TextBox_NKWH.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_NKWH.TabIndex = 36
        Me.TextBox_NKWH.Text = "0"
        Me.TextBox_NKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Honeydew
        Me.Label31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(12, 283)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(149, 20)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "正向无功电能："
        '
        'TextBox_FKVAH
        '
        Me.TextBox_FKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKVAH.Location = New System.Drawing.Point(180, 279)
        Me.TextBox_FKVAH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_FKVAH.Name = "TextBox_FKVAH"
        Me.TextBox_FKVAH.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_FKVAH.TabIndex = 38
        Me.TextBox_FKVAH.Text = "0"
        Me.TextBox_FKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(12, 320)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(149, 20)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "反向无功电能："
        '
        'TextBox_NKVAH
        '
        Me.TextBox_NKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKVAH.Location = New System.Drawing.Point(180, 316)
        Me.TextBox_NKVAH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_NKVAH.Name = "TextBox_NKVAH"
        Me.TextBox_NKVAH.Size = New System.Drawing.Size(160, 27)
        Me.TextBox_NKVAH.TabIndex = 40
        Me.TextBox_NKVAH.Text = "0"
        Me.TextBox_NKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_C
        '
        Me.GroupBox_C.Controls.Add(Me.Label43)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PFC)
        Me.GroupBox_C.Controls.Add(Me.Label44)
        Me.GroupBox_C.Controls.Add(Me.TextBox_SC)
        Me.GroupBox_C.Controls.Add(Me.Label45)
        Me.GroupBox_C.Controls.Add(Me.TextBox_QC)
        Me.GroupBox_C.Controls.Add(Me.Label46)
        Me.GroupBox_C.Controls.Add(Me.TextBox_PC)
        Me.GroupBox_C.Controls.Add(Me.Label47)
        Me.GroupBox_C.Controls.Add(Me.TextBox_VC)
        Me.GroupBox_C.Controls.Add(Me.Label48)
        Me.GroupBox_C.Controls.Add(Me.TextBox_IC)
        Me.GroupBox_C.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_C.Location = New System.Drawing.Point(572, 4)
        Me.GroupBox_C.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
