Partial Class AJ3220
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AJ3220))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TextBox_vrange = New System.Windows.Forms.TextBox
        Me.Button_zero = New System.Windows.Forms.Button
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox
        Me.Button_max = New System.Windows.Forms.Button
        Me.Button_hand_cal = New System.Windows.Forms.Button
        Me.Button_init = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton_PHA = New System.Windows.Forms.RadioButton
        Me.RadioButton_PHC = New System.Windows.Forms.RadioButton
        Me.RadioButton_PHB = New System.Windows.Forms.RadioButton
        Me.RadioButton_VA = New System.Windows.Forms.RadioButton
        Me.RadioButton_VC = New System.Windows.Forms.RadioButton
        Me.RadioButton_VB = New System.Windows.Forms.RadioButton
        Me.RadioButton_IC = New System.Windows.Forms.RadioButton
        Me.RadioButton_IB = New System.Windows.Forms.RadioButton
        Me.RadioButton_IA = New System.Windows.Forms.RadioButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button_init_energy = New System.Windows.Forms.Button
        Me.Button_energy = New System.Windows.Forms.Button
        Me.Button_phase = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox_irange = New System.Windows.Forms.TextBox
        Me.GroupBox_ALL = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox_NKVAH = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox_FKVAH = New System.Windows.Forms.TextBox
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
        Me.TextBox_VB = New System.Windows.Forms.TextBox
        Me.TextBox_IB = New System.Windows.Forms.TextBox
        Me.GroupBox_A = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox_PFA = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox_SA = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox_QA = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_PA = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_VA = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_IA = New System.Windows.Forms.TextBox
        Me.GroupBox_display = New System.Windows.Forms.GroupBox
        Me.RadioButton_dt = New System.Windows.Forms.RadioButton
        Me.RadioButton_jt = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox_sendtime = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_sendtime = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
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
        Me.Label99 = New System.Windows.Forms.Label
        Me.GroupBox_PA = New System.Windows.Forms.GroupBox
        Me.TextBox_avgpa = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox_minpa = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.TextBox_maxpa = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.GroupBox_VC = New System.Windows.Forms.GroupBox
        Me.TextBox_avgvc = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox_minvc = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox_maxvc = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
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
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox_en_calt_count = New System.Windows.Forms.CheckBox
        Me.TextBox_calt_count = New System.Windows.Forms.TextBox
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
        Me.GroupBox_VA = New System.Windows.Forms.GroupBox
        Me.TextBox_avgva = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox_minva = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox_maxva = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox_P = New System.Windows.Forms.GroupBox
        Me.TextBox_avgp = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox_minp = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox_maxp = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.GroupBox_IC = New System.Windows.Forms.GroupBox
        Me.TextBox_avgic = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox_minic = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox_maxic = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button_clr_zero = New System.Windows.Forms.Button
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
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(102, 217)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "100"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_vrange.Visible = False
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(6, 312)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(86, 23)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点校准"
        Me.Button_zero.UseVisualStyleBackColor = False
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
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.Color.Honeydew
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(127, 312)
        Me.Button_max.Name = "Button_max"
        Me.Button_max.Size = New System.Drawing.Size(105, 23)
        Me.Button_max.TabIndex = 14
        Me.Button_max.Text = "额定值校准"
        Me.Button_max.UseVisualStyleBackColor = False
        '
        'Button_hand_cal
        '
        Me.Button_hand_cal.BackColor = System.Drawing.Color.Honeydew
        Me.Button_hand_cal.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_hand_cal.Location = New System.Drawing.Point(369, 312)
        Me.Button_hand_cal.Name = "Button_hand_cal"
        Me.Button_hand_cal.Size = New System.Drawing.Size(86, 23)
        Me.Button_hand_cal.TabIndex = 15
        Me.Button_hand_cal.Text = "手动校准"
        Me.Button_hand_cal.UseVisualStyleBackColor = False
        '
        'Button_init
        '
        Me.Button_init.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init.Location = New System.Drawing.Point(489, 312)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(106, 23)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_PHB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VA)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_VB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IB)
        Me.GroupBox1.Controls.Add(Me.RadioButton_IA)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(619, 312)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 102)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "单路校准"
        '
        'RadioButton_PHA
        '
        Me.RadioButton_PHA.AutoSize = True
        Me.RadioButton_PHA.Location = New System.Drawing.Point(6, 70)
        Me.RadioButton_PHA.Name = "RadioButton_PHA"
        Me.RadioButton_PHA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHA.TabIndex = 27
        Me.RadioButton_PHA.TabStop = True
        Me.RadioButton_PHA.Text = "1路相位"
        Me.RadioButton_PHA.UseVisualStyleBackColor = True
        '
        'RadioButton_PHC
        '
        Me.RadioButton_PHC.AutoSize = True
        Me.RadioButton_PHC.Location = New System.Drawing.Point(163, 70)
        Me.RadioButton_PHC.Name = "RadioButton_PHC"
        Me.RadioButton_PHC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHC.TabIndex = 26
        Me.RadioButton_PHC.TabStop = True
        Me.RadioButton_PHC.Text = "3路相位"
        Me.RadioButton_PHC.UseVisualStyleBackColor = True
        '
        'RadioButton_PHB
        '
        Me.RadioButton_PHB.AutoSize = True
        Me.RadioButton_PHB.Location = New System.Drawing.Point(86, 70)
        Me.RadioButton_PHB.Name = "RadioButton_PHB"
        Me.RadioButton_PHB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_PHB.TabIndex = 25
        Me.RadioButton_PHB.TabStop = True
        Me.RadioButton_PHB.Text = "2路相位"
        Me.RadioButton_PHB.UseVisualStyleBackColor = True
        '
        'RadioButton_VA
        '
        Me.RadioButton_VA.AutoSize = True
        Me.RadioButton_VA.Location = New System.Drawing.Point(6, 46)
        Me.RadioButton_VA.Name = "RadioButton_VA"
        Me.RadioButton_VA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_VA.TabIndex = 24
        Me.RadioButton_VA.TabStop = True
        Me.RadioButton_VA.Text = "1路电压"
        Me.RadioButton_VA.UseVisualStyleBackColor = True
        '
        'RadioButton_VC
        '
        Me.RadioButton_VC.AutoSize = True
        Me.RadioButton_VC.Location = New System.Drawing.Point(163, 46)
        Me.RadioButton_VC.Name = "RadioButton_VC"
        Me.RadioButton_VC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_VC.TabIndex = 23
        Me.RadioButton_VC.TabStop = True
        Me.RadioButton_VC.Text = "3路电压"
        Me.RadioButton_VC.UseVisualStyleBackColor = True
        '
        'RadioButton_VB
        '
        Me.RadioButton_VB.AutoSize = True
        Me.RadioButton_VB.Location = New System.Drawing.Point(86, 46)
        Me.RadioButton_VB.Name = "RadioButton_VB"
        Me.RadioButton_VB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_VB.TabIndex = 22
        Me.RadioButton_VB.TabStop = True
        Me.RadioButton_VB.Text = "2路电压"
        Me.RadioButton_VB.UseVisualStyleBackColor = True
        '
        'RadioButton_IC
        '
        Me.RadioButton_IC.AutoSize = True
        Me.RadioButton_IC.Location = New System.Drawing.Point(163, 22)
        Me.RadioButton_IC.Name = "RadioButton_IC"
        Me.RadioButton_IC.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IC.TabIndex = 20
        Me.RadioButton_IC.TabStop = True
        Me.RadioButton_IC.Text = "3路电流"
        Me.RadioButton_IC.UseVisualStyleBackColor = True
        '
        'RadioButton_IB
        '
        Me.RadioButton_IB.AutoSize = True
        Me.RadioButton_IB.Location = New System.Drawing.Point(86, 22)
        Me.RadioButton_IB.Name = "RadioButton_IB"
        Me.RadioButton_IB.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IB.TabIndex = 19
        Me.RadioButton_IB.TabStop = True
        Me.RadioButton_IB.Text = "2路电流"
        Me.RadioButton_IB.UseVisualStyleBackColor = True
        '
        'RadioButton_IA
        '
        Me.RadioButton_IA.AutoSize = True
        Me.RadioButton_IA.Checked = True
        Me.RadioButton_IA.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton_IA.Name = "RadioButton_IA"
        Me.RadioButton_IA.Size = New System.Drawing.Size(74, 18)
        Me.RadioButton_IA.TabIndex = 18
        Me.RadioButton_IA.TabStop = True
        Me.RadioButton_IA.Text = "1路电流"
        Me.RadioButton_IA.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(489, 416)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(71, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(94, 253)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 26)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(925, 471)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage1.Controls.Add(Me.Button_init_energy)
        Me.TabPage1.Controls.Add(Me.Button_energy)
        Me.TabPage1.Controls.Add(Me.Button_phase)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.TextBox_irange)
        Me.TabPage1.Controls.Add(Me.GroupBox_ALL)
        Me.TabPage1.Controls.Add(Me.GroupBox_C)
        Me.TabPage1.Controls.Add(Me.GroupBox_B)
        Me.TabPage1.Controls.Add(Me.GroupBox_A)
        Me.TabPage1.Controls.Add(Me.GroupBox_display)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.TextBoxRecieve)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Button_init)
        Me.TabPage1.Controls.Add(Me.Button_hand_cal)
        Me.TabPage1.Controls.Add(Me.Button_max)
        Me.TabPage1.Controls.Add(Me.Button_zero)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBox_vrange)
        Me.TabPage1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(917, 441)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "显示"
        '
        'Button_init_energy
        '
        Me.Button_init_energy.BackColor = System.Drawing.Color.Honeydew
        Me.Button_init_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_init_energy.Location = New System.Drawing.Point(489, 353)
        Me.Button_init_energy.Name = "Button_init_energy"
        Me.Button_init_energy.Size = New System.Drawing.Size(106, 23)
        Me.Button_init_energy.TabIndex = 36
        Me.Button_init_energy.Text = "相位初始化"
        Me.Button_init_energy.UseVisualStyleBackColor = False
        '
        'Button_energy
        '
        Me.Button_energy.BackColor = System.Drawing.Color.Honeydew
        Me.Button_energy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_energy.Location = New System.Drawing.Point(369, 353)
        Me.Button_energy.Name = "Button_energy"
        Me.Button_energy.Size = New System.Drawing.Size(96, 23)
        Me.Button_energy.TabIndex = 35
        Me.Button_energy.Text = "电能清零"
        Me.Button_energy.UseVisualStyleBackColor = False
        '
        'Button_phase
        '
        Me.Button_phase.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_phase.BackColor = System.Drawing.Color.Honeydew
        Me.Button_phase.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_phase.Location = New System.Drawing.Point(249, 312)
        Me.Button_phase.Name = "Button_phase"
        Me.Button_phase.Size = New System.Drawing.Size(105, 23)
        Me.Button_phase.TabIndex = 34
        Me.Button_phase.Text = "相位校准"
        Me.Button_phase.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Honeydew
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(190, 221)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "电流量程："
        Me.Label32.Visible = False
        '
        'TextBox_irange
        '
        Me.TextBox_irange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_irange.Location = New System.Drawing.Point(284, 218)
        Me.TextBox_irange.Name = "TextBox_irange"
        Me.TextBox_irange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_irange.TabIndex = 32
        Me.TextBox_irange.Text = "10"
        Me.TextBox_irange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_irange.Visible = False
        '
        'GroupBox_ALL
        '
        Me.GroupBox_ALL.Controls.Add(Me.Label29)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKVAH)
        Me.GroupBox_ALL.Controls.Add(Me.Label31)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_FKVAH)
        Me.GroupBox_ALL.Controls.Add(Me.Label49)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_NKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label50)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_F)
        Me.GroupBox_ALL.Controls.Add(Me.Label51)
        Me.GroupBox_ALL.Controls.Add(Me.Label52)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_PF)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_FKWH)
        Me.GroupBox_ALL.Controls.Add(Me.Label53)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_S)
        Me.GroupBox_ALL.Controls.Add(Me.Label54)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_Q)
        Me.GroupBox_ALL.Controls.Add(Me.Label55)
        Me.GroupBox_ALL.Controls.Add(Me.TextBox_P)
        Me.GroupBox_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_ALL.Location = New System.Drawing.Point(644, 0)
        Me.GroupBox_ALL.Name = "GroupBox_ALL"
        Me.GroupBox_ALL.Size = New System.Drawing.Size(266, 285)
        Me.GroupBox_ALL.TabIndex = 31
        Me.GroupBox_ALL.TabStop = False
        Me.GroupBox_ALL.Text = "总和"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(15, 257)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 16)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "反向无功电能："
        '
        'TextBox_NKVAH
        '
        Me.TextBox_NKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKVAH.Location = New System.Drawing.Point(141, 256)
        Me.TextBox_NKVAH.Name = "TextBox_NKVAH"
        Me.TextBox_NKVAH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_NKVAH.TabIndex = 40
        Me.TextBox_NKVAH.Text = "0"
        Me.TextBox_NKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Honeydew
        Me.Label31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(15, 227)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 16)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "正向无功电能："
        '
        'TextBox_FKVAH
        '
        Me.TextBox_FKVAH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKVAH.Location = New System.Drawing.Point(141, 226)
        Me.TextBox_FKVAH.Name = "TextBox_FKVAH"
        Me.TextBox_FKVAH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_FKVAH.TabIndex = 38
        Me.TextBox_FKVAH.Text = "0"
        Me.TextBox_FKVAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Honeydew
        Me.Label49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label49.Location = New System.Drawing.Point(15, 198)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 16)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "反向有功电能："
        '
        'TextBox_NKWH
        '
        Me.TextBox_NKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_NKWH.Location = New System.Drawing.Point(142, 197)
        Me.TextBox_NKWH.Name = "TextBox_NKWH"
        Me.TextBox_NKWH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_NKWH.TabIndex = 36
        Me.TextBox_NKWH.Text = "0"
        Me.TextBox_NKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Honeydew
        Me.Label50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.Location = New System.Drawing.Point(15, 138)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 16)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "频率F："
        '
        'TextBox_F
        '
        Me.TextBox_F.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F.Location = New System.Drawing.Point(141, 138)
        Me.TextBox_F.Name = "TextBox_F"
        Me.TextBox_F.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_F.TabIndex = 32
        Me.TextBox_F.Text = "0"
        Me.TextBox_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Honeydew
        Me.Label51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label51.Location = New System.Drawing.Point(15, 111)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 16)
        Me.Label51.TabIndex = 29
        Me.Label51.Text = "功率因数PF："
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Honeydew
        Me.Label52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label52.Location = New System.Drawing.Point(15, 168)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(120, 16)
        Me.Label52.TabIndex = 33
        Me.Label52.Text = "正向有功电能："
        '
        'TextBox_PF
        '
        Me.TextBox_PF.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PF.Location = New System.Drawing.Point(141, 111)
        Me.TextBox_PF.Name = "TextBox_PF"
        Me.TextBox_PF.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_PF.TabIndex = 30
        Me.TextBox_PF.Text = "0"
        Me.TextBox_PF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_FKWH
        '
        Me.TextBox_FKWH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_FKWH.Location = New System.Drawing.Point(141, 167)
        Me.TextBox_FKWH.Name = "TextBox_FKWH"
        Me.TextBox_FKWH.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_FKWH.TabIndex = 34
        Me.TextBox_FKWH.Text = "0"
        Me.TextBox_FKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Honeydew
        Me.Label53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label53.Location = New System.Drawing.Point(15, 80)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 27
        Me.Label53.Text = "视在功率S："
        '
        'TextBox_S
        '
        Me.TextBox_S.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_S.Location = New System.Drawing.Point(141, 80)
        Me.TextBox_S.Name = "TextBox_S"
        Me.TextBox_S.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_S.TabIndex = 28
        Me.TextBox_S.Text = "0"
        Me.TextBox_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Honeydew
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label54.Location = New System.Drawing.Point(15, 52)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(96, 16)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "无功功率Q："
        '
        'TextBox_Q
        '
        Me.TextBox_Q.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_Q.Location = New System.Drawing.Point(141, 46)
        Me.TextBox_Q.Name = "TextBox_Q"
        Me.TextBox_Q.Size = New System.Drawing.Size(119, 23)
        Me.TextBox_Q.TabIndex = 26
        Me.TextBox_Q.Text = "0"
        Me.TextBox_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Honeydew
        Me.Label55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label55.Location = New System.Drawing.Point(15, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(96, 16)
        Me.Label55.TabIndex = 23
        Me.Label55.Text = "有功功率P："
        '
        'TextBox_P
        '
        Me.TextBox_P.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_P.Location = New System.Drawing.Point(141, 15)
        Me.TextBox_P.Name = "TextBox_P"
        Me.TextBox_P.Size = New System.Drawing.Size(118, 23)
        Me.TextBox_P.TabIndex = 24
        Me.TextBox_P.Text = "0"
        Me.TextBox_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.GroupBox_C.Location = New System.Drawing.Point(439, 6)
        Me.GroupBox_C.Name = "GroupBox_C"
        Me.GroupBox_C.Size = New System.Drawing.Size(199, 196)
        Me.GroupBox_C.TabIndex = 30
        Me.GroupBox_C.TabStop = False
        Me.GroupBox_C.Text = "3路"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Honeydew
        Me.Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label43.Location = New System.Drawing.Point(6, 165)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(112, 16)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "功率因数PF3："
        '
        'TextBox_PFC
        '
        Me.TextBox_PFC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC.Location = New System.Drawing.Point(120, 161)
        Me.TextBox_PFC.Name = "TextBox_PFC"
        Me.TextBox_PFC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFC.TabIndex = 30
        Me.TextBox_PFC.Text = "0"
        Me.TextBox_PFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Honeydew
        Me.Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label44.Location = New System.Drawing.Point(6, 138)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 16)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "视在功率S3："
        '
        'TextBox_SC
        '
        Me.TextBox_SC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC.Location = New System.Drawing.Point(120, 134)
        Me.TextBox_SC.Name = "TextBox_SC"
        Me.TextBox_SC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SC.TabIndex = 28
        Me.TextBox_SC.Text = "0"
        Me.TextBox_SC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Honeydew
        Me.Label45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label45.Location = New System.Drawing.Point(6, 111)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 16)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "无功功率Q3："
        '
        'TextBox_QC
        '
        Me.TextBox_QC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC.Location = New System.Drawing.Point(120, 104)
        Me.TextBox_QC.Name = "TextBox_QC"
        Me.TextBox_QC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QC.TabIndex = 26
        Me.TextBox_QC.Text = "0"
        Me.TextBox_QC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Honeydew
        Me.Label46.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label46.Location = New System.Drawing.Point(6, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 16)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "有功功率P3："
        '
        'TextBox_PC
        '
        Me.TextBox_PC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC.Location = New System.Drawing.Point(120, 71)
        Me.TextBox_PC.Name = "TextBox_PC"
        Me.TextBox_PC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PC.TabIndex = 24
        Me.TextBox_PC.Text = "0"
        Me.TextBox_PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Honeydew
        Me.Label47.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label47.Location = New System.Drawing.Point(6, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "电压V3："
        '
        'TextBox_VC
        '
        Me.TextBox_VC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC.Location = New System.Drawing.Point(120, 11)
        Me.TextBox_VC.Name = "TextBox_VC"
        Me.TextBox_VC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC.TabIndex = 8
        Me.TextBox_VC.Text = "0"
        Me.TextBox_VC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Honeydew
        Me.Label48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label48.Location = New System.Drawing.Point(6, 51)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 16)
        Me.Label48.TabIndex = 21
        Me.Label48.Text = "电流I3："
        '
        'TextBox_IC
        '
        Me.TextBox_IC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC.Location = New System.Drawing.Point(120, 40)
        Me.TextBox_IC.Name = "TextBox_IC"
        Me.TextBox_IC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC.TabIndex = 22
        Me.TextBox_IC.Text = "0"
        Me.TextBox_IC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_B
        '
        Me.GroupBox_B.Controls.Add(Me.Label25)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PFB)
        Me.GroupBox_B.Controls.Add(Me.Label26)
        Me.GroupBox_B.Controls.Add(Me.TextBox_SB)
        Me.GroupBox_B.Controls.Add(Me.Label27)
        Me.GroupBox_B.Controls.Add(Me.TextBox_QB)
        Me.GroupBox_B.Controls.Add(Me.Label28)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PB)
        Me.GroupBox_B.Controls.Add(Me.Label3)
        Me.GroupBox_B.Controls.Add(Me.Label30)
        Me.GroupBox_B.Controls.Add(Me.TextBox_VB)
        Me.GroupBox_B.Controls.Add(Me.TextBox_IB)
        Me.GroupBox_B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_B.Location = New System.Drawing.Point(228, 3)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Size = New System.Drawing.Size(195, 196)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        Me.GroupBox_B.Text = "2路"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.Location = New System.Drawing.Point(6, 165)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "功率因数PF2："
        '
        'TextBox_PFB
        '
        Me.TextBox_PFB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB.Location = New System.Drawing.Point(118, 165)
        Me.TextBox_PFB.Name = "TextBox_PFB"
        Me.TextBox_PFB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB.TabIndex = 30
        Me.TextBox_PFB.Text = "0"
        Me.TextBox_PFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.Label26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label26.Location = New System.Drawing.Point(6, 138)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "视在功率S2："
        '
        'TextBox_SB
        '
        Me.TextBox_SB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB.Location = New System.Drawing.Point(118, 139)
        Me.TextBox_SB.Name = "TextBox_SB"
        Me.TextBox_SB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB.TabIndex = 28
        Me.TextBox_SB.Text = "0"
        Me.TextBox_SB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label27.Location = New System.Drawing.Point(6, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 16)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "无功功率Q2："
        '
        'TextBox_QB
        '
        Me.TextBox_QB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB.Location = New System.Drawing.Point(118, 108)
        Me.TextBox_QB.Name = "TextBox_QB"
        Me.TextBox_QB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB.TabIndex = 26
        Me.TextBox_QB.Text = "0"
        Me.TextBox_QB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        Me.Label28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(6, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 16)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "有功功率P2："
        '
        'TextBox_PB
        '
        Me.TextBox_PB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB.Location = New System.Drawing.Point(118, 75)
        Me.TextBox_PB.Name = "TextBox_PB"
        Me.TextBox_PB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB.TabIndex = 24
        Me.TextBox_PB.Text = "0"
        Me.TextBox_PB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "电压V2："
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(6, 52)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "电流I2："
        '
        'TextBox_VB
        '
        Me.TextBox_VB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB.Location = New System.Drawing.Point(118, 15)
        Me.TextBox_VB.Name = "TextBox_VB"
        Me.TextBox_VB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB.TabIndex = 24
        Me.TextBox_VB.Text = "0"
        Me.TextBox_VB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB
        '
        Me.TextBox_IB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB.Location = New System.Drawing.Point(118, 46)
        Me.TextBox_IB.Name = "TextBox_IB"
        Me.TextBox_IB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB.TabIndex = 22
        Me.TextBox_IB.Text = "0"
        Me.TextBox_IB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.Label24)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PFA)
        Me.GroupBox_A.Controls.Add(Me.Label23)
        Me.GroupBox_A.Controls.Add(Me.TextBox_SA)
        Me.GroupBox_A.Controls.Add(Me.Label22)
        Me.GroupBox_A.Controls.Add(Me.TextBox_QA)
        Me.GroupBox_A.Controls.Add(Me.Label21)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PA)
        Me.GroupBox_A.Controls.Add(Me.Label1)
        Me.GroupBox_A.Controls.Add(Me.TextBox_VA)
        Me.GroupBox_A.Controls.Add(Me.Label2)
        Me.GroupBox_A.Controls.Add(Me.TextBox_IA)
        Me.GroupBox_A.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_A.Location = New System.Drawing.Point(11, 3)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Size = New System.Drawing.Size(211, 196)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        Me.GroupBox_A.Text = "1路"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Honeydew
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.Location = New System.Drawing.Point(6, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 16)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "功率因数PF1："
        '
        'TextBox_PFA
        '
        Me.TextBox_PFA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA.Location = New System.Drawing.Point(126, 164)
        Me.TextBox_PFA.Name = "TextBox_PFA"
        Me.TextBox_PFA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA.TabIndex = 30
        Me.TextBox_PFA.Text = "0"
        Me.TextBox_PFA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label23.Location = New System.Drawing.Point(6, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "视在功率S1："
        '
        'TextBox_SA
        '
        Me.TextBox_SA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA.Location = New System.Drawing.Point(126, 138)
        Me.TextBox_SA.Name = "TextBox_SA"
        Me.TextBox_SA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA.TabIndex = 28
        Me.TextBox_SA.Text = "0"
        Me.TextBox_SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        Me.Label22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label22.Location = New System.Drawing.Point(6, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "无功功率Q1："
        '
        'TextBox_QA
        '
        Me.TextBox_QA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA.Location = New System.Drawing.Point(126, 107)
        Me.TextBox_QA.Name = "TextBox_QA"
        Me.TextBox_QA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA.TabIndex = 26
        Me.TextBox_QA.Text = "0"
        Me.TextBox_QA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.Location = New System.Drawing.Point(6, 79)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "有功功率P1："
        '
        'TextBox_PA
        '
        Me.TextBox_PA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA.Location = New System.Drawing.Point(126, 74)
        Me.TextBox_PA.Name = "TextBox_PA"
        Me.TextBox_PA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA.TabIndex = 24
        Me.TextBox_PA.Text = "0"
        Me.TextBox_PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "电压V1："
        '
        'TextBox_VA
        '
        Me.TextBox_VA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA.Location = New System.Drawing.Point(126, 14)
        Me.TextBox_VA.Name = "TextBox_VA"
        Me.TextBox_VA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA.TabIndex = 8
        Me.TextBox_VA.Text = "0"
        Me.TextBox_VA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "电流I1："
        '
        'TextBox_IA
        '
        Me.TextBox_IA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA.Location = New System.Drawing.Point(126, 45)
        Me.TextBox_IA.Name = "TextBox_IA"
        Me.TextBox_IA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA.TabIndex = 22
        Me.TextBox_IA.Text = "0"
        Me.TextBox_IA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(374, 218)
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(469, 218)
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(8, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        Me.Label4.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage2.Controls.Add(Me.GroupBox_QC)
        Me.TabPage2.Controls.Add(Me.GroupBox_QB)
        Me.TabPage2.Controls.Add(Me.GroupBox_QA)
        Me.TabPage2.Controls.Add(Me.GroupBox_PC)
        Me.TabPage2.Controls.Add(Me.GroupBox_PB)
        Me.TabPage2.Controls.Add(Me.GroupBox_PA)
        Me.TabPage2.Controls.Add(Me.GroupBox_VC)
        Me.TabPage2.Controls.Add(Me.GroupBox_F)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox_PF)
        Me.TabPage2.Controls.Add(Me.GroupBox_S)
        Me.TabPage2.Controls.Add(Me.GroupBox_VB)
        Me.TabPage2.Controls.Add(Me.GroupBox_Q)
        Me.TabPage2.Controls.Add(Me.GroupBox_VA)
        Me.TabPage2.Controls.Add(Me.GroupBox_P)
        Me.TabPage2.Controls.Add(Me.GroupBox_IC)
        Me.TabPage2.Controls.Add(Me.Button_clr_zero)
        Me.TabPage2.Controls.Add(Me.GroupBox_IB)
        Me.TabPage2.Controls.Add(Me.GroupBox_IA)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(917, 441)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "备用"
        '
        'GroupBox_QC
        '
        Me.GroupBox_QC.Controls.Add(Me.TextBox_avgqc)
        Me.GroupBox_QC.Controls.Add(Me.Label58)
        Me.GroupBox_QC.Controls.Add(Me.TextBox_minqc)
        Me.GroupBox_QC.Controls.Add(Me.Label59)
        Me.GroupBox_QC.Controls.Add(Me.TextBox_maxqc)
        Me.GroupBox_QC.Controls.Add(Me.Label60)
        Me.GroupBox_QC.Location = New System.Drawing.Point(732, 148)
        Me.GroupBox_QC.Name = "GroupBox_QC"
        Me.GroupBox_QC.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_QC.TabIndex = 29
        Me.GroupBox_QC.TabStop = False
        Me.GroupBox_QC.Text = "C相无功功率:"
        Me.GroupBox_QC.Visible = False
        '
        'TextBox_avgqc
        '
        Me.TextBox_avgqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgqc.Name = "TextBox_avgqc"
        Me.TextBox_avgqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqc.TabIndex = 13
        Me.TextBox_avgqc.Text = "0"
        Me.TextBox_avgqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 105)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(63, 14)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "平均值："
        '
        'TextBox_minqc
        '
        Me.TextBox_minqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minqc.Name = "TextBox_minqc"
        Me.TextBox_minqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqc.TabIndex = 11
        Me.TextBox_minqc.Text = "0"
        Me.TextBox_minqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(6, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(63, 14)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "最小值："
        '
        'TextBox_maxqc
        '
        Me.TextBox_maxqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxqc.Name = "TextBox_maxqc"
        Me.TextBox_maxqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqc.TabIndex = 9
        Me.TextBox_maxqc.Text = "0"
        Me.TextBox_maxqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(6, 31)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 14)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "最大值："
        '
        'GroupBox_QB
        '
        Me.GroupBox_QB.Controls.Add(Me.GroupBox19)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_avgqb)
        Me.GroupBox_QB.Controls.Add(Me.Label85)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_minqb)
        Me.GroupBox_QB.Controls.Add(Me.Label86)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_maxqb)
        Me.GroupBox_QB.Controls.Add(Me.Label87)
        Me.GroupBox_QB.Location = New System.Drawing.Point(584, 150)
        Me.GroupBox_QB.Name = "GroupBox_QB"
        Me.GroupBox_QB.Size = New System.Drawing.Size(137, 139)
        Me.GroupBox_QB.TabIndex = 28
        Me.GroupBox_QB.TabStop = False
        Me.GroupBox_QB.Text = "B相无功功率:"
        Me.GroupBox_QB.Visible = False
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
        Me.TextBox32.Location = New System.Drawing.Point(72, 66)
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
        Me.TextBox33.Location = New System.Drawing.Point(72, 30)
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
        'TextBox_avgqb
        '
        Me.TextBox_avgqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgqb.Name = "TextBox_avgqb"
        Me.TextBox_avgqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqb.TabIndex = 13
        Me.TextBox_avgqb.Text = "0"
        Me.TextBox_avgqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(6, 105)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(63, 14)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "平均值："
        '
        'TextBox_minqb
        '
        Me.TextBox_minqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minqb.Name = "TextBox_minqb"
        Me.TextBox_minqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqb.TabIndex = 11
        Me.TextBox_minqb.Text = "0"
        Me.TextBox_minqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(6, 67)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(63, 14)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "最小值："
        '
        'TextBox_maxqb
        '
        Me.TextBox_maxqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxqb.Name = "TextBox_maxqb"
        Me.TextBox_maxqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqb.TabIndex = 9
        Me.TextBox_maxqb.Text = "0"
        Me.TextBox_maxqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(6, 31)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(63, 14)
        Me.Label87.TabIndex = 8
        Me.Label87.Text = "最大值："
        '
        'GroupBox_QA
        '
        Me.GroupBox_QA.Controls.Add(Me.TextBox_avgqa)
        Me.GroupBox_QA.Controls.Add(Me.Label88)
        Me.GroupBox_QA.Controls.Add(Me.TextBox_minqa)
        Me.GroupBox_QA.Controls.Add(Me.Label89)
        Me.GroupBox_QA.Controls.Add(Me.TextBox_maxqa)
        Me.GroupBox_QA.Controls.Add(Me.Label90)
        Me.GroupBox_QA.Location = New System.Drawing.Point(438, 150)
        Me.GroupBox_QA.Name = "GroupBox_QA"
        Me.GroupBox_QA.Size = New System.Drawing.Size(132, 139)
        Me.GroupBox_QA.TabIndex = 27
        Me.GroupBox_QA.TabStop = False
        Me.GroupBox_QA.Text = "A相无功功率:"
        Me.GroupBox_QA.Visible = False
        '
        'TextBox_avgqa
        '
        Me.TextBox_avgqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqa.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgqa.Name = "TextBox_avgqa"
        Me.TextBox_avgqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqa.TabIndex = 13
        Me.TextBox_avgqa.Text = "0"
        Me.TextBox_avgqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(6, 105)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(63, 14)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "平均值："
        '
        'TextBox_minqa
        '
        Me.TextBox_minqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqa.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minqa.Name = "TextBox_minqa"
        Me.TextBox_minqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqa.TabIndex = 11
        Me.TextBox_minqa.Text = "0"
        Me.TextBox_minqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(6, 67)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(63, 14)
        Me.Label89.TabIndex = 10
        Me.Label89.Text = "最小值："
        '
        'TextBox_maxqa
        '
        Me.TextBox_maxqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqa.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxqa.Name = "TextBox_maxqa"
        Me.TextBox_maxqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqa.TabIndex = 9
        Me.TextBox_maxqa.Text = "0"
        Me.TextBox_maxqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label90.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(6, 31)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(63, 14)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "最大值："
        '
        'GroupBox_PC
        '
        Me.GroupBox_PC.Controls.Add(Me.TextBox_avgpc)
        Me.GroupBox_PC.Controls.Add(Me.Label91)
        Me.GroupBox_PC.Controls.Add(Me.TextBox_minpc)
        Me.GroupBox_PC.Controls.Add(Me.Label92)
        Me.GroupBox_PC.Controls.Add(Me.TextBox_maxpc)
        Me.GroupBox_PC.Controls.Add(Me.Label93)
        Me.GroupBox_PC.Location = New System.Drawing.Point(290, 150)
        Me.GroupBox_PC.Name = "GroupBox_PC"
        Me.GroupBox_PC.Size = New System.Drawing.Size(136, 139)
        Me.GroupBox_PC.TabIndex = 26
        Me.GroupBox_PC.TabStop = False
        Me.GroupBox_PC.Text = "C相功率功率:"
        Me.GroupBox_PC.Visible = False
        '
        'TextBox_avgpc
        '
        Me.TextBox_avgpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpc.Name = "TextBox_avgpc"
        Me.TextBox_avgpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpc.TabIndex = 13
        Me.TextBox_avgpc.Text = "0"
        Me.TextBox_avgpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label91.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 105)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(63, 14)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "平均值："
        '
        'TextBox_minpc
        '
        Me.TextBox_minpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpc.Name = "TextBox_minpc"
        Me.TextBox_minpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpc.TabIndex = 11
        Me.TextBox_minpc.Text = "0"
        Me.TextBox_minpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label92.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(6, 67)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(63, 14)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "最小值："
        '
        'TextBox_maxpc
        '
        Me.TextBox_maxpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpc.Name = "TextBox_maxpc"
        Me.TextBox_maxpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpc.TabIndex = 9
        Me.TextBox_maxpc.Text = "0"
        Me.TextBox_maxpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(6, 31)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 14)
        Me.Label93.TabIndex = 8
        Me.Label93.Text = "最大值："
        '
        'GroupBox_PB
        '
        Me.GroupBox_PB.Controls.Add(Me.GroupBox23)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_avgpb)
        Me.GroupBox_PB.Controls.Add(Me.Label97)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_minpb)
        Me.GroupBox_PB.Controls.Add(Me.Label98)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_maxpb)
        Me.GroupBox_PB.Controls.Add(Me.Label99)
        Me.GroupBox_PB.Location = New System.Drawing.Point(144, 150)
        Me.GroupBox_PB.Name = "GroupBox_PB"
        Me.GroupBox_PB.Size = New System.Drawing.Size(137, 139)
        Me.GroupBox_PB.TabIndex = 25
        Me.GroupBox_PB.TabStop = False
        Me.GroupBox_PB.Text = "B相有功功率:"
        Me.GroupBox_PB.Visible = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox43)
        Me.GroupBox23.Controls.Add(Me.Label94)
        Me.GroupBox23.Controls.Add(Me.TextBox44)
        Me.GroupBox23.Controls.Add(Me.Label95)
        Me.GroupBox23.Controls.Add(Me.TextBox45)
        Me.GroupBox23.Controls.Add(Me.Label96)
        Me.GroupBox23.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "A相电流"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(72, 104)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(70, 23)
        Me.TextBox43.TabIndex = 13
        Me.TextBox43.Text = "0"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label94.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label94.Location = New System.Drawing.Point(6, 105)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(72, 16)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "平均值："
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(72, 66)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(70, 23)
        Me.TextBox44.TabIndex = 11
        Me.TextBox44.Text = "0"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label95.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label95.Location = New System.Drawing.Point(6, 67)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(72, 16)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "最小值："
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(72, 30)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(70, 23)
        Me.TextBox45.TabIndex = 9
        Me.TextBox45.Text = "0"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label96.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label96.Location = New System.Drawing.Point(6, 31)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(72, 16)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "最大值："
        '
        'TextBox_avgpb
        '
        Me.TextBox_avgpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgpb.Name = "TextBox_avgpb"
        Me.TextBox_avgpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpb.TabIndex = 13
        Me.TextBox_avgpb.Text = "0"
        Me.TextBox_avgpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label97.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(6, 105)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 14)
        Me.Label97.TabIndex = 12
        Me.Label97.Text = "平均值："
        '
        'TextBox_minpb
        '
        Me.TextBox_minpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minpb.Name = "TextBox_minpb"
        Me.TextBox_minpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpb.TabIndex = 11
        Me.TextBox_minpb.Text = "0"
        Me.TextBox_minpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label98.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(6, 67)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(63, 14)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "最小值："
        '
        'TextBox_maxpb
        '
        Me.TextBox_maxpb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxpb.Name = "TextBox_maxpb"
        Me.TextBox_maxpb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpb.TabIndex = 9
        Me.TextBox_maxpb.Text = "0"
        Me.TextBox_maxpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label99.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(6, 31)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(63, 14)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "最大值："
        '
        'GroupBox_PA
        '
        Me.GroupBox_PA.Controls.Add(Me.TextBox_avgpa)
        Me.GroupBox_PA.Controls.Add(Me.Label100)
        Me.GroupBox_PA.Controls.Add(Me.TextBox_minpa)
        Me.GroupBox_PA.Controls.Add(Me.Label101)
        Me.GroupBox_PA.Controls.Add(Me.TextBox_maxpa)
        Me.GroupBox_PA.Controls.Add(Me.Label102)
        Me.GroupBox_PA.Location = New System.Drawing.Point(4, 150)
        Me.GroupBox_PA.Name = "GroupBox_PA"
        Me.GroupBox_PA.Size = New System.Drawing.Size(132, 139)
        Me.GroupBox_PA.TabIndex = 24
        Me.GroupBox_PA.TabStop = False
        Me.GroupBox_PA.Text = "A相有功功率:"
        Me.GroupBox_PA.Visible = False
        '
        'TextBox_avgpa
        '
        Me.TextBox_avgpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpa.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpa.Name = "TextBox_avgpa"
        Me.TextBox_avgpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpa.TabIndex = 13
        Me.TextBox_avgpa.Text = "0"
        Me.TextBox_avgpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label100.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(6, 105)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(63, 14)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "平均值："
        '
        'TextBox_minpa
        '
        Me.TextBox_minpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpa.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpa.Name = "TextBox_minpa"
        Me.TextBox_minpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpa.TabIndex = 11
        Me.TextBox_minpa.Text = "0"
        Me.TextBox_minpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label101.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(6, 67)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(63, 14)
        Me.Label101.TabIndex = 10
        Me.Label101.Text = "最小值："
        '
        'TextBox_maxpa
        '
        Me.TextBox_maxpa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpa.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpa.Name = "TextBox_maxpa"
        Me.TextBox_maxpa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpa.TabIndex = 9
        Me.TextBox_maxpa.Text = "0"
        Me.TextBox_maxpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label102.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(6, 31)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(63, 14)
        Me.Label102.TabIndex = 8
        Me.Label102.Text = "最大值："
        '
        'GroupBox_VC
        '
        Me.GroupBox_VC.Controls.Add(Me.TextBox_avgvc)
        Me.GroupBox_VC.Controls.Add(Me.Label33)
        Me.GroupBox_VC.Controls.Add(Me.TextBox_minvc)
        Me.GroupBox_VC.Controls.Add(Me.Label34)
        Me.GroupBox_VC.Controls.Add(Me.TextBox_maxvc)
        Me.GroupBox_VC.Controls.Add(Me.Label35)
        Me.GroupBox_VC.Location = New System.Drawing.Point(731, 6)
        Me.GroupBox_VC.Name = "GroupBox_VC"
        Me.GroupBox_VC.Size = New System.Drawing.Size(136, 138)
        Me.GroupBox_VC.TabIndex = 18
        Me.GroupBox_VC.TabStop = False
        Me.GroupBox_VC.Text = "C相电压:"
        Me.GroupBox_VC.Visible = False
        '
        'TextBox_avgvc
        '
        Me.TextBox_avgvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgvc.Name = "TextBox_avgvc"
        Me.TextBox_avgvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvc.TabIndex = 13
        Me.TextBox_avgvc.Text = "0"
        Me.TextBox_avgvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 105)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "平均值："
        '
        'TextBox_minvc
        '
        Me.TextBox_minvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minvc.Name = "TextBox_minvc"
        Me.TextBox_minvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvc.TabIndex = 11
        Me.TextBox_minvc.Text = "0"
        Me.TextBox_minvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 14)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "最小值："
        '
        'TextBox_maxvc
        '
        Me.TextBox_maxvc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxvc.Name = "TextBox_maxvc"
        Me.TextBox_maxvc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvc.TabIndex = 9
        Me.TextBox_maxvc.Text = "0"
        Me.TextBox_maxvc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 31)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 14)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "最大值："
        '
        'GroupBox_F
        '
        Me.GroupBox_F.Controls.Add(Me.GroupBox6)
        Me.GroupBox_F.Controls.Add(Me.TextBox_avgf)
        Me.GroupBox_F.Controls.Add(Me.Label64)
        Me.GroupBox_F.Controls.Add(Me.TextBox_minf)
        Me.GroupBox_F.Controls.Add(Me.Label65)
        Me.GroupBox_F.Controls.Add(Me.TextBox_maxf)
        Me.GroupBox_F.Controls.Add(Me.Label66)
        Me.GroupBox_F.Location = New System.Drawing.Point(568, 295)
        Me.GroupBox_F.Name = "GroupBox_F"
        Me.GroupBox_F.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_F.TabIndex = 23
        Me.GroupBox_F.TabStop = False
        Me.GroupBox_F.Text = "频率:"
        Me.GroupBox_F.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox10)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "A相电流"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(72, 104)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(70, 23)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Text = "0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label61.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label61.Location = New System.Drawing.Point(6, 105)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 16)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "平均值："
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(72, 66)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(70, 23)
        Me.TextBox11.TabIndex = 11
        Me.TextBox11.Text = "0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label62.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label62.Location = New System.Drawing.Point(6, 67)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "最小值："
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(72, 30)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(70, 23)
        Me.TextBox12.TabIndex = 9
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label63.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label63.Location = New System.Drawing.Point(6, 31)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 16)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "最大值："
        '
        'TextBox_avgf
        '
        Me.TextBox_avgf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgf.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgf.Name = "TextBox_avgf"
        Me.TextBox_avgf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgf.TabIndex = 13
        Me.TextBox_avgf.Text = "0"
        Me.TextBox_avgf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(6, 105)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 14)
        Me.Label64.TabIndex = 12
        Me.Label64.Text = "平均值："
        '
        'TextBox_minf
        '
        Me.TextBox_minf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minf.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minf.Name = "TextBox_minf"
        Me.TextBox_minf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minf.TabIndex = 11
        Me.TextBox_minf.Text = "0"
        Me.TextBox_minf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(6, 67)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "最小值："
        '
        'TextBox_maxf
        '
        Me.TextBox_maxf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxf.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxf.Name = "TextBox_maxf"
        Me.TextBox_maxf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxf.TabIndex = 9
        Me.TextBox_maxf.Text = "0"
        Me.TextBox_maxf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 31)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 14)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "最大值："
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_en_calt_count)
        Me.GroupBox7.Controls.Add(Me.TextBox_calt_count)
        Me.GroupBox7.Location = New System.Drawing.Point(711, 317)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(146, 53)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采集次数"
        Me.GroupBox7.Visible = False
        '
        'CheckBox_en_calt_count
        '
        Me.CheckBox_en_calt_count.AutoSize = True
        Me.CheckBox_en_calt_count.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox_en_calt_count.Name = "CheckBox_en_calt_count"
        Me.CheckBox_en_calt_count.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox_en_calt_count.TabIndex = 17
        Me.CheckBox_en_calt_count.Text = "使能"
        Me.CheckBox_en_calt_count.UseVisualStyleBackColor = True
        '
        'TextBox_calt_count
        '
        Me.TextBox_calt_count.Location = New System.Drawing.Point(70, 16)
        Me.TextBox_calt_count.Name = "TextBox_calt_count"
        Me.TextBox_calt_count.Size = New System.Drawing.Size(76, 26)
        Me.TextBox_calt_count.TabIndex = 0
        Me.TextBox_calt_count.Text = "100"
        Me.TextBox_calt_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_PF
        '
        Me.GroupBox_PF.Controls.Add(Me.TextBox_avgpf)
        Me.GroupBox_PF.Controls.Add(Me.Label67)
        Me.GroupBox_PF.Controls.Add(Me.TextBox_minpf)
        Me.GroupBox_PF.Controls.Add(Me.Label68)
        Me.GroupBox_PF.Controls.Add(Me.TextBox_maxpf)
        Me.GroupBox_PF.Controls.Add(Me.Label69)
        Me.GroupBox_PF.Location = New System.Drawing.Point(428, 295)
        Me.GroupBox_PF.Name = "GroupBox_PF"
        Me.GroupBox_PF.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_PF.TabIndex = 22
        Me.GroupBox_PF.TabStop = False
        Me.GroupBox_PF.Text = "功率因数:"
        Me.GroupBox_PF.Visible = False
        '
        'TextBox_avgpf
        '
        Me.TextBox_avgpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpf.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpf.Name = "TextBox_avgpf"
        Me.TextBox_avgpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpf.TabIndex = 13
        Me.TextBox_avgpf.Text = "0"
        Me.TextBox_avgpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 105)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(63, 14)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "平均值："
        '
        'TextBox_minpf
        '
        Me.TextBox_minpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpf.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpf.Name = "TextBox_minpf"
        Me.TextBox_minpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpf.TabIndex = 11
        Me.TextBox_minpf.Text = "0"
        Me.TextBox_minpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(6, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 14)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "最小值："
        '
        'TextBox_maxpf
        '
        Me.TextBox_maxpf.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpf.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpf.Name = "TextBox_maxpf"
        Me.TextBox_maxpf.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpf.TabIndex = 9
        Me.TextBox_maxpf.Text = "0"
        Me.TextBox_maxpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(6, 31)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(63, 14)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "最大值："
        '
        'GroupBox_S
        '
        Me.GroupBox_S.Controls.Add(Me.TextBox_avgs)
        Me.GroupBox_S.Controls.Add(Me.Label70)
        Me.GroupBox_S.Controls.Add(Me.TextBox_mins)
        Me.GroupBox_S.Controls.Add(Me.Label71)
        Me.GroupBox_S.Controls.Add(Me.TextBox_maxs)
        Me.GroupBox_S.Controls.Add(Me.Label72)
        Me.GroupBox_S.Location = New System.Drawing.Point(284, 295)
        Me.GroupBox_S.Name = "GroupBox_S"
        Me.GroupBox_S.Size = New System.Drawing.Size(136, 141)
        Me.GroupBox_S.TabIndex = 21
        Me.GroupBox_S.TabStop = False
        Me.GroupBox_S.Text = "视在功率:"
        Me.GroupBox_S.Visible = False
        '
        'TextBox_avgs
        '
        Me.TextBox_avgs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgs.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgs.Name = "TextBox_avgs"
        Me.TextBox_avgs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgs.TabIndex = 13
        Me.TextBox_avgs.Text = "0"
        Me.TextBox_avgs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(6, 105)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 14)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "平均值："
        '
        'TextBox_mins
        '
        Me.TextBox_mins.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_mins.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_mins.Name = "TextBox_mins"
        Me.TextBox_mins.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_mins.TabIndex = 11
        Me.TextBox_mins.Text = "0"
        Me.TextBox_mins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(6, 67)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 14)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "最小值："
        '
        'TextBox_maxs
        '
        Me.TextBox_maxs.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxs.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxs.Name = "TextBox_maxs"
        Me.TextBox_maxs.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxs.TabIndex = 9
        Me.TextBox_maxs.Text = "0"
        Me.TextBox_maxs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 31)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 14)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "最大值："
        '
        'GroupBox_VB
        '
        Me.GroupBox_VB.Controls.Add(Me.GroupBox14)
        Me.GroupBox_VB.Controls.Add(Me.TextBox_avgvb)
        Me.GroupBox_VB.Controls.Add(Me.Label39)
        Me.GroupBox_VB.Controls.Add(Me.TextBox_minvb)
        Me.GroupBox_VB.Controls.Add(Me.Label40)
        Me.GroupBox_VB.Controls.Add(Me.TextBox_maxvb)
        Me.GroupBox_VB.Controls.Add(Me.Label41)
        Me.GroupBox_VB.Location = New System.Drawing.Point(583, 8)
        Me.GroupBox_VB.Name = "GroupBox_VB"
        Me.GroupBox_VB.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_VB.TabIndex = 17
        Me.GroupBox_VB.TabStop = False
        Me.GroupBox_VB.Text = "B相电压:"
        Me.GroupBox_VB.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox4)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.TextBox5)
        Me.GroupBox14.Controls.Add(Me.Label37)
        Me.GroupBox14.Controls.Add(Me.TextBox6)
        Me.GroupBox14.Controls.Add(Me.Label38)
        Me.GroupBox14.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "A相电流"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(72, 104)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox4.TabIndex = 13
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label36.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label36.Location = New System.Drawing.Point(6, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 16)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "平均值："
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(72, 66)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(70, 23)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label37.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label37.Location = New System.Drawing.Point(6, 67)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "最小值："
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(72, 30)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox6.TabIndex = 9
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label38.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label38.Location = New System.Drawing.Point(6, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "最大值："
        '
        'TextBox_avgvb
        '
        Me.TextBox_avgvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgvb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgvb.Name = "TextBox_avgvb"
        Me.TextBox_avgvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgvb.TabIndex = 13
        Me.TextBox_avgvb.Text = "0"
        Me.TextBox_avgvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 105)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 14)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "平均值："
        '
        'TextBox_minvb
        '
        Me.TextBox_minvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minvb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minvb.Name = "TextBox_minvb"
        Me.TextBox_minvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minvb.TabIndex = 11
        Me.TextBox_minvb.Text = "0"
        Me.TextBox_minvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 67)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 14)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "最小值："
        '
        'TextBox_maxvb
        '
        Me.TextBox_maxvb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxvb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxvb.Name = "TextBox_maxvb"
        Me.TextBox_maxvb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxvb.TabIndex = 9
        Me.TextBox_maxvb.Text = "0"
        Me.TextBox_maxvb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 31)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 14)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "最大值："
        '
        'GroupBox_Q
        '
        Me.GroupBox_Q.Controls.Add(Me.GroupBox16)
        Me.GroupBox_Q.Controls.Add(Me.TextBox_avgq)
        Me.GroupBox_Q.Controls.Add(Me.Label76)
        Me.GroupBox_Q.Controls.Add(Me.TextBox_minq)
        Me.GroupBox_Q.Controls.Add(Me.Label77)
        Me.GroupBox_Q.Controls.Add(Me.TextBox_maxq)
        Me.GroupBox_Q.Controls.Add(Me.Label78)
        Me.GroupBox_Q.Location = New System.Drawing.Point(140, 295)
        Me.GroupBox_Q.Name = "GroupBox_Q"
        Me.GroupBox_Q.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_Q.TabIndex = 20
        Me.GroupBox_Q.TabStop = False
        Me.GroupBox_Q.Text = "无功功率:"
        Me.GroupBox_Q.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox22)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.TextBox23)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.TextBox24)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "A相电流"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(72, 104)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(70, 23)
        Me.TextBox22.TabIndex = 13
        Me.TextBox22.Text = "0"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label73.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label73.Location = New System.Drawing.Point(6, 105)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(72, 16)
        Me.Label73.TabIndex = 12
        Me.Label73.Text = "平均值："
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(72, 66)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox23.TabIndex = 11
        Me.TextBox23.Text = "0"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label74.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label74.Location = New System.Drawing.Point(6, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(72, 16)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "最小值："
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(72, 30)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox24.TabIndex = 9
        Me.TextBox24.Text = "0"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label75.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label75.Location = New System.Drawing.Point(6, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 16)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "最大值："
        '
        'TextBox_avgq
        '
        Me.TextBox_avgq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgq.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgq.Name = "TextBox_avgq"
        Me.TextBox_avgq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgq.TabIndex = 13
        Me.TextBox_avgq.Text = "0"
        Me.TextBox_avgq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(6, 105)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 14)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "平均值："
        '
        'TextBox_minq
        '
        Me.TextBox_minq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minq.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minq.Name = "TextBox_minq"
        Me.TextBox_minq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minq.TabIndex = 11
        Me.TextBox_minq.Text = "0"
        Me.TextBox_minq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(6, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(63, 14)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "最小值："
        '
        'TextBox_maxq
        '
        Me.TextBox_maxq.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxq.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxq.Name = "TextBox_maxq"
        Me.TextBox_maxq.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxq.TabIndex = 9
        Me.TextBox_maxq.Text = "0"
        Me.TextBox_maxq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(6, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(63, 14)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "最大值："
        '
        'GroupBox_VA
        '
        Me.GroupBox_VA.Controls.Add(Me.TextBox_avgva)
        Me.GroupBox_VA.Controls.Add(Me.Label42)
        Me.GroupBox_VA.Controls.Add(Me.TextBox_minva)
        Me.GroupBox_VA.Controls.Add(Me.Label56)
        Me.GroupBox_VA.Controls.Add(Me.TextBox_maxva)
        Me.GroupBox_VA.Controls.Add(Me.Label57)
        Me.GroupBox_VA.Location = New System.Drawing.Point(437, 8)
        Me.GroupBox_VA.Name = "GroupBox_VA"
        Me.GroupBox_VA.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_VA.TabIndex = 16
        Me.GroupBox_VA.TabStop = False
        Me.GroupBox_VA.Text = "A相电压:"
        Me.GroupBox_VA.Visible = False
        '
        'TextBox_avgva
        '
        Me.TextBox_avgva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgva.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgva.Name = "TextBox_avgva"
        Me.TextBox_avgva.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgva.TabIndex = 13
        Me.TextBox_avgva.Text = "0"
        Me.TextBox_avgva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 105)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 14)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "平均值："
        '
        'TextBox_minva
        '
        Me.TextBox_minva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minva.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minva.Name = "TextBox_minva"
        Me.TextBox_minva.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minva.TabIndex = 11
        Me.TextBox_minva.Text = "0"
        Me.TextBox_minva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "最小值："
        '
        'TextBox_maxva
        '
        Me.TextBox_maxva.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxva.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxva.Name = "TextBox_maxva"
        Me.TextBox_maxva.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxva.TabIndex = 9
        Me.TextBox_maxva.Text = "0"
        Me.TextBox_maxva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 31)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "最大值："
        '
        'GroupBox_P
        '
        Me.GroupBox_P.Controls.Add(Me.TextBox_avgp)
        Me.GroupBox_P.Controls.Add(Me.Label79)
        Me.GroupBox_P.Controls.Add(Me.TextBox_minp)
        Me.GroupBox_P.Controls.Add(Me.Label80)
        Me.GroupBox_P.Controls.Add(Me.TextBox_maxp)
        Me.GroupBox_P.Controls.Add(Me.Label81)
        Me.GroupBox_P.Location = New System.Drawing.Point(3, 295)
        Me.GroupBox_P.Name = "GroupBox_P"
        Me.GroupBox_P.Size = New System.Drawing.Size(132, 141)
        Me.GroupBox_P.TabIndex = 19
        Me.GroupBox_P.TabStop = False
        Me.GroupBox_P.Text = "有功功率:"
        Me.GroupBox_P.Visible = False
        '
        'TextBox_avgp
        '
        Me.TextBox_avgp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgp.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgp.Name = "TextBox_avgp"
        Me.TextBox_avgp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgp.TabIndex = 13
        Me.TextBox_avgp.Text = "0"
        Me.TextBox_avgp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 105)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 14)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "平均值："
        '
        'TextBox_minp
        '
        Me.TextBox_minp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minp.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minp.Name = "TextBox_minp"
        Me.TextBox_minp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minp.TabIndex = 11
        Me.TextBox_minp.Text = "0"
        Me.TextBox_minp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 67)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 14)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "最小值："
        '
        'TextBox_maxp
        '
        Me.TextBox_maxp.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxp.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxp.Name = "TextBox_maxp"
        Me.TextBox_maxp.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxp.TabIndex = 9
        Me.TextBox_maxp.Text = "0"
        Me.TextBox_maxp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 31)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(63, 14)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "最大值："
        '
        'GroupBox_IC
        '
        Me.GroupBox_IC.Controls.Add(Me.TextBox_avgic)
        Me.GroupBox_IC.Controls.Add(Me.Label15)
        Me.GroupBox_IC.Controls.Add(Me.TextBox_minic)
        Me.GroupBox_IC.Controls.Add(Me.Label16)
        Me.GroupBox_IC.Controls.Add(Me.TextBox_maxic)
        Me.GroupBox_IC.Controls.Add(Me.Label17)
        Me.GroupBox_IC.Location = New System.Drawing.Point(289, 8)
        Me.GroupBox_IC.Name = "GroupBox_IC"
        Me.GroupBox_IC.Size = New System.Drawing.Size(136, 136)
        Me.GroupBox_IC.TabIndex = 15
        Me.GroupBox_IC.TabStop = False
        Me.GroupBox_IC.Text = "C相电流:"
        Me.GroupBox_IC.Visible = False
        '
        'TextBox_avgic
        '
        Me.TextBox_avgic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgic.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgic.Name = "TextBox_avgic"
        Me.TextBox_avgic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgic.TabIndex = 13
        Me.TextBox_avgic.Text = "0"
        Me.TextBox_avgic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "平均值："
        '
        'TextBox_minic
        '
        Me.TextBox_minic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minic.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minic.Name = "TextBox_minic"
        Me.TextBox_minic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minic.TabIndex = 11
        Me.TextBox_minic.Text = "0"
        Me.TextBox_minic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "最小值："
        '
        'TextBox_maxic
        '
        Me.TextBox_maxic.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxic.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxic.Name = "TextBox_maxic"
        Me.TextBox_maxic.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxic.TabIndex = 9
        Me.TextBox_maxic.Text = "0"
        Me.TextBox_maxic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.MediumTurquoise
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
        Me.Button_clr_zero.Location = New System.Drawing.Point(722, 393)
        Me.Button_clr_zero.Name = "Button_clr_zero"
        Me.Button_clr_zero.Size = New System.Drawing.Size(139, 23)
        Me.Button_clr_zero.TabIndex = 16
        Me.Button_clr_zero.Text = "清零所有数据"
        Me.Button_clr_zero.UseVisualStyleBackColor = False
        Me.Button_clr_zero.Visible = False
        '
        'GroupBox_IB
        '
        Me.GroupBox_IB.Controls.Add(Me.GroupBox5)
        Me.GroupBox_IB.Controls.Add(Me.TextBox_avgib)
        Me.GroupBox_IB.Controls.Add(Me.Label9)
        Me.GroupBox_IB.Controls.Add(Me.TextBox_minib)
        Me.GroupBox_IB.Controls.Add(Me.Label10)
        Me.GroupBox_IB.Controls.Add(Me.TextBox_maxib)
        Me.GroupBox_IB.Controls.Add(Me.Label11)
        Me.GroupBox_IB.Location = New System.Drawing.Point(143, 8)
        Me.GroupBox_IB.Name = "GroupBox_IB"
        Me.GroupBox_IB.Size = New System.Drawing.Size(137, 136)
        Me.GroupBox_IB.TabIndex = 14
        Me.GroupBox_IB.TabStop = False
        Me.GroupBox_IB.Text = "B相电流:"
        Me.GroupBox_IB.Visible = False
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
        Me.TextBox8.Location = New System.Drawing.Point(72, 66)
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
        Me.TextBox9.Location = New System.Drawing.Point(72, 30)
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
        'TextBox_avgib
        '
        Me.TextBox_avgib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgib.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgib.Name = "TextBox_avgib"
        Me.TextBox_avgib.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgib.TabIndex = 13
        Me.TextBox_avgib.Text = "0"
        Me.TextBox_avgib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "平均值："
        '
        'TextBox_minib
        '
        Me.TextBox_minib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minib.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minib.Name = "TextBox_minib"
        Me.TextBox_minib.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minib.TabIndex = 11
        Me.TextBox_minib.Text = "0"
        Me.TextBox_minib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "最小值："
        '
        'TextBox_maxib
        '
        Me.TextBox_maxib.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxib.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxib.Name = "TextBox_maxib"
        Me.TextBox_maxib.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxib.TabIndex = 9
        Me.TextBox_maxib.Text = "0"
        Me.TextBox_maxib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 14)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "最大值："
        '
        'GroupBox_IA
        '
        Me.GroupBox_IA.Controls.Add(Me.TextBox_avgia)
        Me.GroupBox_IA.Controls.Add(Me.Label8)
        Me.GroupBox_IA.Controls.Add(Me.TextBox_minia)
        Me.GroupBox_IA.Controls.Add(Me.Label7)
        Me.GroupBox_IA.Controls.Add(Me.TextBox_maxia)
        Me.GroupBox_IA.Controls.Add(Me.Label6)
        Me.GroupBox_IA.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox_IA.Name = "GroupBox_IA"
        Me.GroupBox_IA.Size = New System.Drawing.Size(132, 136)
        Me.GroupBox_IA.TabIndex = 0
        Me.GroupBox_IA.TabStop = False
        Me.GroupBox_IA.Text = "A相电流:"
        Me.GroupBox_IA.Visible = False
        '
        'TextBox_avgia
        '
        Me.TextBox_avgia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgia.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgia.Name = "TextBox_avgia"
        Me.TextBox_avgia.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgia.TabIndex = 13
        Me.TextBox_avgia.Text = "0"
        Me.TextBox_avgia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "平均值："
        '
        'TextBox_minia
        '
        Me.TextBox_minia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minia.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minia.Name = "TextBox_minia"
        Me.TextBox_minia.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minia.TabIndex = 11
        Me.TextBox_minia.Text = "0"
        Me.TextBox_minia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "最小值："
        '
        'TextBox_maxia
        '
        Me.TextBox_maxia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxia.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxia.Name = "TextBox_maxia"
        Me.TextBox_maxia.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxia.TabIndex = 9
        Me.TextBox_maxia.Text = "0"
        Me.TextBox_maxia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "最大值："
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
        Me.TabPage3.Size = New System.Drawing.Size(917, 441)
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
        Me.RichTextBox_receive.Size = New System.Drawing.Size(523, 170)
        Me.RichTextBox_receive.TabIndex = 0
        Me.RichTextBox_receive.Text = ""
        Me.RichTextBox_receive.Visible = False
        '
        'AJ3220
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(925, 476)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AJ3220"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "三路功率变送器"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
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
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox_QC.ResumeLayout(False)
        Me.GroupBox_QC.PerformLayout()
        Me.GroupBox_QB.ResumeLayout(False)
        Me.GroupBox_QB.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox_QA.ResumeLayout(False)
        Me.GroupBox_QA.PerformLayout()
        Me.GroupBox_PC.ResumeLayout(False)
        Me.GroupBox_PC.PerformLayout()
        Me.GroupBox_PB.ResumeLayout(False)
        Me.GroupBox_PB.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox_PA.ResumeLayout(False)
        Me.GroupBox_PA.PerformLayout()
        Me.GroupBox_VC.ResumeLayout(False)
        Me.GroupBox_VC.PerformLayout()
        Me.GroupBox_F.ResumeLayout(False)
        Me.GroupBox_F.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_PF.ResumeLayout(False)
        Me.GroupBox_PF.PerformLayout()
        Me.GroupBox_S.ResumeLayout(False)
        Me.GroupBox_S.PerformLayout()
        Me.GroupBox_VB.ResumeLayout(False)
        Me.GroupBox_VB.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox_Q.ResumeLayout(False)
        Me.GroupBox_Q.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox_VA.ResumeLayout(False)
        Me.GroupBox_VA.PerformLayout()
        Me.GroupBox_P.ResumeLayout(False)
        Me.GroupBox_P.PerformLayout()
        Me.GroupBox_IC.ResumeLayout(False)
        Me.GroupBox_IC.PerformLayout()
        Me.GroupBox_IB.ResumeLayout(False)
        Me.GroupBox_IB.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_IA.ResumeLayout(False)
        Me.GroupBox_IA.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
