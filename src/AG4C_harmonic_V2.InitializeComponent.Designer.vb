Partial Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TabPage_com = New System.Windows.Forms.TabPage()
        Me.Button_display_receive = New System.Windows.Forms.Button()
        Me.Button_save_receive = New System.Windows.Forms.Button()
        Me.Button_receive_box = New System.Windows.Forms.Button()
        Me.Button_clr_count = New System.Windows.Forms.Button()
        Me.TextBox_error_count = New System.Windows.Forms.TextBox()
        Me.TextBox_receive_count = New System.Windows.Forms.TextBox()
        Me.TextBox_send_count = New System.Windows.Forms.TextBox()
        Me.RichTextBox_receive = New System.Windows.Forms.RichTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage_maxmin = New System.Windows.Forms.TabPage()
        Me.GroupBox_QC = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgqc = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox_minqc = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox_maxqc = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox_QB = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox_avgqb = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox_minqb = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox_maxqb = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox_QA = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgqa = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox_minqa = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox_maxqa = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox_PC = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgpc = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox_minpc = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox_maxpc = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox_PB = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox_avgpb = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox_minpb = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox_maxpb = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox_PA = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgpa = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox_minpa = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox_maxpa = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox_VC = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvc = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox_minvc = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox_maxvc = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox_F = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox_avgf = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox_minf = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox_maxf = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_en_calt_count = New System.Windows.Forms.CheckBox()
        Me.TextBox_calt_count = New System.Windows.Forms.TextBox()
        Me.GroupBox_PF = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgpf = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox_minpf = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox_maxpf = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox_S = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgs = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox_mins = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox_maxs = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox_VB = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox_avgvb = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox_minvb = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox_maxvb = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox_Q = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox_avgq = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox_minq = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox_maxq = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox_VA = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgva = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox_minva = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox_maxva = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox_P = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgp = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox_minp = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox_maxp = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupBox_IC = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgic = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_minic = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_maxic = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button_clr_zero = New System.Windows.Forms.Button()
        Me.GroupBox_IB = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_avgib = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_minib = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_maxib = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox_IA = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgia = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_minia = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_maxia = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage_other = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.TextBox_PFA2 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TextBox_SA2 = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TextBox_QA2 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox_PA2 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TextBox_VA2 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TextBox_IA2 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox_PT100_22 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox_PT100_11 = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TextBox_UC2NKWH = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox_UC2FKWH = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.TextBox_UB2NKWH = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TextBox_UA2NKWH = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.TextBox_UB2FKWH = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.TextBox_F2 = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.TextBox_UA2FKWH = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_dt3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_jt3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.TextBox_PFC2 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TextBox_SC2 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox_QC2 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.TextBox_PC2 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TextBox_VC2 = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.TextBox_IC2 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox_PFB2 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.TextBox_SB2 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox_QB2 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.TextBox_PB2 = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox_VB2 = New System.Windows.Forms.TextBox()
        Me.TextBox_IB2 = New System.Windows.Forms.TextBox()
        Me.TabPage_har = New System.Windows.Forms.TabPage()
        Me.GroupBox_har = New System.Windows.Forms.GroupBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_dt2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_jt2 = New System.Windows.Forms.RadioButton()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.TextBox_hareven = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox_harodd = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox_haraii = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.TextBox_har30 = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.TextBox_har31 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TextBox_har29 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox_har28 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox_har27 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TextBox_har26 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TextBox_har25 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox_har23 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TextBox_har24 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox_har22 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox_har21 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox_har20 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox_har19 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox_har18 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox_har16 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox_har17 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox_har15 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox_har14 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox_har13 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox_har12 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox_har11 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox_har9 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox_har10 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox_har8 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox_har7 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox_har6 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TextBox_har5 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox_har4 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox_har2 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox_har3 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_haria = New System.Windows.Forms.RadioButton()
        Me.RadioButton_haric = New System.Windows.Forms.RadioButton()
        Me.RadioButton_harib = New System.Windows.Forms.RadioButton()
        Me.RadioButton_harvc = New System.Windows.Forms.RadioButton()
        Me.RadioButton_harvb = New System.Windows.Forms.RadioButton()
        Me.RadioButton_harva = New System.Windows.Forms.RadioButton()
        Me.TabPage_show = New System.Windows.Forms.TabPage()
        Me.Label_RN7302_2 = New System.Windows.Forms.Label()
        Me.Label_RN7302_1 = New System.Windows.Forms.Label()
        Me.Label1_err_check_fALSH = New System.Windows.Forms.Label()
        Me.Label_err_check_fram = New System.Windows.Forms.Label()
        Me.Label_err_init_addr_fALSH = New System.Windows.Forms.Label()
        Me.Label_err_init_addr_fram = New System.Windows.Forms.Label()
        Me.Button_energy = New System.Windows.Forms.Button()
        Me.Button_phase = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox_irange = New System.Windows.Forms.TextBox()
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox()
        Me.TextBox_vrange = New System.Windows.Forms.TextBox()
        Me.GroupBox_ALL = New System.Windows.Forms.GroupBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.TextBox_V_ALARM = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox_pt100_2 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox_pt100_1 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox_UCNKWH = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox_UCFKWH = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox_UBNKWH = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox_UANKWH = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox_UBFKWH = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox_F = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox_UAFKWH = New System.Windows.Forms.TextBox()
        Me.GroupBox_C = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox_PFC = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox_SC = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox_QC = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_PC = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox_VC = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox_IC = New System.Windows.Forms.TextBox()
        Me.GroupBox_B = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox_PFB = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_SB = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox_QB = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_PB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox_VB = New System.Windows.Forms.TextBox()
        Me.TextBox_IB = New System.Windows.Forms.TextBox()
        Me.GroupBox_A = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox_PFA = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_SA = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_QA = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_PA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_VA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_IA = New System.Windows.Forms.TextBox()
        Me.GroupBox_display = New System.Windows.Forms.GroupBox()
        Me.RadioButton_dt = New System.Windows.Forms.RadioButton()
        Me.RadioButton_jt = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_PA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PC2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFC2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IC2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VC2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PA = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFA = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IA = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VA = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_sendtime = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_sendtime = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_init = New System.Windows.Forms.Button()
        Me.Button_hand_cal = New System.Windows.Forms.Button()
        Me.Button_max = New System.Windows.Forms.Button()
        Me.Button_zero = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_com.SuspendLayout()
        Me.TabPage_maxmin.SuspendLayout()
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
        Me.TabPage_other.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage_har.SuspendLayout()
        Me.GroupBox_har.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage_show.SuspendLayout()
        Me.GroupBox_ALL.SuspendLayout()
        Me.GroupBox_C.SuspendLayout()
        Me.GroupBox_B.SuspendLayout()
        Me.GroupBox_A.SuspendLayout()
        Me.GroupBox_display.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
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
        'TabPage_com
        '
        Me.TabPage_com.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_com.Controls.Add(Me.Button_display_receive)
        Me.TabPage_com.Controls.Add(Me.Button_save_receive)
        Me.TabPage_com.Controls.Add(Me.Button_receive_box)
        Me.TabPage_com.Controls.Add(Me.Button_clr_count)
        Me.TabPage_com.Controls.Add(Me.TextBox_error_count)
        Me.TabPage_com.Controls.Add(Me.TextBox_receive_count)
        Me.TabPage_com.Controls.Add(Me.TextBox_send_count)
        Me.TabPage_com.Controls.Add(Me.RichTextBox_receive)
        Me.TabPage_com.Controls.Add(Me.Label18)
        Me.TabPage_com.Controls.Add(Me.Label19)
        Me.TabPage_com.Controls.Add(Me.Label20)
        Me.TabPage_com.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_com.Name = "TabPage_com"
        Me.TabPage_com.Size = New System.Drawing.Size(917, 441)
        Me.TabPage_com.TabIndex = 2
        Me.TabPage_com.Text = "通讯检验"
        '
        'Button_display_receive
        '
        Me.Button_display_receive.Location = New System.Drawing.Point(283, 39)
        Me.Button_display_receive.Name = "Button_display_receive"
        Me.Button_display_receive.Size = New System.Drawing.Size(112, 23)
        Me.Button_display_receive.TabIndex = 34
        Me.Button_display_receive.Text = "显示接收区"
        Me.Button_display_receive.UseVisualStyleBackColor = True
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
        'RichTextBox_receive
        '
        Me.RichTextBox_receive.Location = New System.Drawing.Point(3, 94)
        Me.RichTextBox_receive.Name = "RichTextBox_receive"
        Me.RichTextBox_receive.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox_receive.Size = New System.Drawing.Size(523, 161)
        Me.RichTextBox_receive.TabIndex = 0
        Me.RichTextBox_receive.Text = ""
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
        'TabPage_maxmin
        '
        Me.TabPage_maxmin.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_QC)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_QB)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_QA)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_PC)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_PB)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_PA)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VC)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_F)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox7)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_PF)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_S)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VB)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_Q)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VA)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_P)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_IC)
        Me.TabPage_maxmin.Controls.Add(Me.Button_clr_zero)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_IB)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_IA)
        Me.TabPage_maxmin.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_maxmin.Name = "TabPage_maxmin"
        Me.TabPage_maxmin.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_maxmin.Size = New System.Drawing.Size(917, 441)
        Me.TabPage_maxmin.TabIndex = 1
        Me.TabPage_maxmin.Text = "备用"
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
        Me.Label58.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label59.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label60.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label85.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label86.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label87.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label88.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label89.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label90.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label91.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label92.BackColor = System.Drawing.Color.Honeydew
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
        Me.Label93.BackColor = System.Drawing.Color.Honeydew
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(6, 31)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 14)
        Me.Label93.TabIndex = 8
        Me.Label93.Text = "最大值："
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
