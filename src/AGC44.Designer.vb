Partial Class AGC44
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TextBox_vrange = New System.Windows.Forms.TextBox()
        Me.Button_zero = New System.Windows.Forms.Button()
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox()
        Me.Button_max = New System.Windows.Forms.Button()
        Me.Button_hand_cal = New System.Windows.Forms.Button()
        Me.Button_init = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox_PFC4 = New System.Windows.Forms.TextBox()
        Me.TextBox_PFA4 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox_SC4 = New System.Windows.Forms.TextBox()
        Me.TextBox_SA4 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox_QC4 = New System.Windows.Forms.TextBox()
        Me.TextBox_QA4 = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox_PC4 = New System.Windows.Forms.TextBox()
        Me.TextBox_PA4 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TextBox_VC4 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TextBox_VA4 = New System.Windows.Forms.TextBox()
        Me.TextBox_IC4 = New System.Windows.Forms.TextBox()
        Me.TextBox_IA4 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TextBox_VB4 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.TextBox_PFB4 = New System.Windows.Forms.TextBox()
        Me.TextBox_QB4 = New System.Windows.Forms.TextBox()
        Me.TextBox_IB4 = New System.Windows.Forms.TextBox()
        Me.TextBox_PB4 = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.TextBox_SB4 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_PA = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PHA = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PHC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PHB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VA = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_VB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IC = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_IA = New System.Windows.Forms.RadioButton()
        Me.Button_gain5 = New System.Windows.Forms.Button()
        Me.Button_init_energy = New System.Windows.Forms.Button()
        Me.Button_phase = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox_irange = New System.Windows.Forms.TextBox()
        Me.GroupBox_C = New System.Windows.Forms.GroupBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox_PFC3 = New System.Windows.Forms.TextBox()
        Me.TextBox_PFA3 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox_SC3 = New System.Windows.Forms.TextBox()
        Me.TextBox_SA3 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox_QC3 = New System.Windows.Forms.TextBox()
        Me.TextBox_QA3 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_PC3 = New System.Windows.Forms.TextBox()
        Me.TextBox_PA3 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox_VC3 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.TextBox_VA3 = New System.Windows.Forms.TextBox()
        Me.TextBox_IC3 = New System.Windows.Forms.TextBox()
        Me.TextBox_IA3 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox_VB3 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TextBox_PFB3 = New System.Windows.Forms.TextBox()
        Me.TextBox_QB3 = New System.Windows.Forms.TextBox()
        Me.TextBox_IB3 = New System.Windows.Forms.TextBox()
        Me.TextBox_PB3 = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.TextBox_SB3 = New System.Windows.Forms.TextBox()
        Me.GroupBox_B = New System.Windows.Forms.GroupBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_PFC2 = New System.Windows.Forms.TextBox()
        Me.TextBox_PFA2 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox_SC2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Sa2 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_QC2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Qa2 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox_PC2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Pa2 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_VC2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox_Va2 = New System.Windows.Forms.TextBox()
        Me.TextBox_IC2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Ia2 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox_VB2 = New System.Windows.Forms.TextBox()
        Me.TextBox_PFB2 = New System.Windows.Forms.TextBox()
        Me.TextBox_IB2 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TextBox_SB2 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox_PB2 = New System.Windows.Forms.TextBox()
        Me.TextBox_QB2 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.GroupBox_A = New System.Windows.Forms.GroupBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox_pfc1 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox_sc1 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox_qc1 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox_pc1 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox_vc1 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox_ic1 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox_pfb1 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox_sb1 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox_qb1 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox_pb1 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox_vb1 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox_ib1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox_PFA1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_SA1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_QA1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_PA1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_VA1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_IA1 = New System.Windows.Forms.TextBox()
        Me.GroupBox_display = New System.Windows.Forms.GroupBox()
        Me.RadioButton_dt = New System.Windows.Forms.RadioButton()
        Me.RadioButton_jt = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_sendtime = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_sendtime = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button_SNKVARH_CLEAR = New System.Windows.Forms.Button()
        Me.Button_SNKWH_CLEAR = New System.Windows.Forms.Button()
        Me.Button_SFKVARH = New System.Windows.Forms.Button()
        Me.Button_SFKWH_CLEAR = New System.Windows.Forms.Button()
        Me.Button_energy = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHC4 = New System.Windows.Forms.TextBox()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHC4 = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHC4 = New System.Windows.Forms.TextBox()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHC4 = New System.Windows.Forms.TextBox()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHB4 = New System.Windows.Forms.TextBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHB4 = New System.Windows.Forms.TextBox()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHB4 = New System.Windows.Forms.TextBox()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHB4 = New System.Windows.Forms.TextBox()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHA4 = New System.Windows.Forms.TextBox()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHA4 = New System.Windows.Forms.TextBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHA4 = New System.Windows.Forms.TextBox()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHA4 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHC3 = New System.Windows.Forms.TextBox()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHC3 = New System.Windows.Forms.TextBox()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHC3 = New System.Windows.Forms.TextBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHC3 = New System.Windows.Forms.TextBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHB3 = New System.Windows.Forms.TextBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHB3 = New System.Windows.Forms.TextBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHB3 = New System.Windows.Forms.TextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHB3 = New System.Windows.Forms.TextBox()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHA3 = New System.Windows.Forms.TextBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHA3 = New System.Windows.Forms.TextBox()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHA3 = New System.Windows.Forms.TextBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHA3 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHC2 = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHC2 = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHC2 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHC2 = New System.Windows.Forms.TextBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHB2 = New System.Windows.Forms.TextBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHB2 = New System.Windows.Forms.TextBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHB2 = New System.Windows.Forms.TextBox()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHB2 = New System.Windows.Forms.TextBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHA2 = New System.Windows.Forms.TextBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHA2 = New System.Windows.Forms.TextBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHA2 = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHA2 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHC1 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHC1 = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHC1 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHC1 = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHB1 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHB1 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHB1 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHB1 = New System.Windows.Forms.TextBox()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.TextBox_NVARHA1 = New System.Windows.Forms.TextBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.TextBox_FVARHA1 = New System.Windows.Forms.TextBox()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.TextBox_FKWHA1 = New System.Windows.Forms.TextBox()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.TextBox_NKWHA1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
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
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button_display_receive = New System.Windows.Forms.Button()
        Me.Button_save_receive = New System.Windows.Forms.Button()
        Me.Button_receive_box = New System.Windows.Forms.Button()
        Me.Button_clr_count = New System.Windows.Forms.Button()
        Me.TextBox_error_count = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox_receive_count = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox_send_count = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RichTextBox_receive = New System.Windows.Forms.RichTextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_C.SuspendLayout()
        Me.GroupBox_B.SuspendLayout()
        Me.GroupBox_A.SuspendLayout()
        Me.GroupBox_display.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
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
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.RtsEnable = True
        '
        'TextBox_vrange
        '
        Me.TextBox_vrange.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_vrange.Location = New System.Drawing.Point(534, 227)
        Me.TextBox_vrange.Name = "TextBox_vrange"
        Me.TextBox_vrange.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_vrange.TabIndex = 1
        Me.TextBox_vrange.Text = "1"
        Me.TextBox_vrange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_zero
        '
        Me.Button_zero.BackColor = System.Drawing.Color.Honeydew
        Me.Button_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_zero.Location = New System.Drawing.Point(20, 425)
        Me.Button_zero.Name = "Button_zero"
        Me.Button_zero.Size = New System.Drawing.Size(86, 23)
        Me.Button_zero.TabIndex = 9
        Me.Button_zero.Text = "零点校准"
        Me.Button_zero.UseVisualStyleBackColor = False
        '
        'TextBoxRecieve
        '
        Me.TextBoxRecieve.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxRecieve.Location = New System.Drawing.Point(6, 473)
        Me.TextBoxRecieve.Name = "TextBoxRecieve"
        Me.TextBoxRecieve.Size = New System.Drawing.Size(351, 95)
        Me.TextBoxRecieve.TabIndex = 10
        Me.TextBoxRecieve.Text = ""
        '
        'Button_max
        '
        Me.Button_max.BackColor = System.Drawing.Color.Honeydew
        Me.Button_max.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_max.Location = New System.Drawing.Point(136, 425)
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
        Me.Button_hand_cal.Location = New System.Drawing.Point(384, 425)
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
        Me.Button_init.Location = New System.Drawing.Point(504, 425)
        Me.Button_init.Name = "Button_init"
        Me.Button_init.Size = New System.Drawing.Size(106, 23)
        Me.Button_init.TabIndex = 16
        Me.Button_init.Text = "产品初始化"
        Me.Button_init.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(391, 518)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(71, 24)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "清零"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Honeydew
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(566, 307)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 26)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "产品调试、检验"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, -4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1233, 645)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button_gain5)
        Me.TabPage1.Controls.Add(Me.Button_init_energy)
        Me.TabPage1.Controls.Add(Me.Button_phase)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.TextBox_irange)
        Me.TabPage1.Controls.Add(Me.GroupBox_C)
        Me.TabPage1.Controls.Add(Me.GroupBox_B)
        Me.TabPage1.Controls.Add(Me.GroupBox_A)
        Me.TabPage1.Controls.Add(Me.GroupBox_display)
        Me.TabPage1.Controls.Add(Me.Button4)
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
        Me.TabPage1.Size = New System.Drawing.Size(1225, 615)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "显示"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Honeydew
        Me.Button3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(508, 555)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 23)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "2倍放大"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Honeydew
        Me.Button2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(390, 555)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "1倍放大"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.Label104)
        Me.GroupBox3.Controls.Add(Me.TextBox_PFC4)
        Me.GroupBox3.Controls.Add(Me.TextBox_PFA4)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.Label106)
        Me.GroupBox3.Controls.Add(Me.TextBox_SC4)
        Me.GroupBox3.Controls.Add(Me.TextBox_SA4)
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Controls.Add(Me.Label108)
        Me.GroupBox3.Controls.Add(Me.TextBox_QC4)
        Me.GroupBox3.Controls.Add(Me.TextBox_QA4)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.Label146)
        Me.GroupBox3.Controls.Add(Me.TextBox_PC4)
        Me.GroupBox3.Controls.Add(Me.TextBox_PA4)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Label148)
        Me.GroupBox3.Controls.Add(Me.TextBox_VC4)
        Me.GroupBox3.Controls.Add(Me.Label149)
        Me.GroupBox3.Controls.Add(Me.Label150)
        Me.GroupBox3.Controls.Add(Me.TextBox_VA4)
        Me.GroupBox3.Controls.Add(Me.TextBox_IC4)
        Me.GroupBox3.Controls.Add(Me.TextBox_IA4)
        Me.GroupBox3.Controls.Add(Me.Label151)
        Me.GroupBox3.Controls.Add(Me.TextBox_VB4)
        Me.GroupBox3.Controls.Add(Me.Label152)
        Me.GroupBox3.Controls.Add(Me.TextBox_PFB4)
        Me.GroupBox3.Controls.Add(Me.TextBox_QB4)
        Me.GroupBox3.Controls.Add(Me.TextBox_IB4)
        Me.GroupBox3.Controls.Add(Me.TextBox_PB4)
        Me.GroupBox3.Controls.Add(Me.Label153)
        Me.GroupBox3.Controls.Add(Me.Label154)
        Me.GroupBox3.Controls.Add(Me.Label155)
        Me.GroupBox3.Controls.Add(Me.Label156)
        Me.GroupBox3.Controls.Add(Me.TextBox_SB4)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Location = New System.Drawing.Point(11, 198)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(401, 196)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Honeydew
        Me.Label103.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label103.Location = New System.Drawing.Point(266, 163)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(56, 16)
        Me.Label103.TabIndex = 101
        Me.Label103.Text = "PF12："
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Honeydew
        Me.Label104.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label104.Location = New System.Drawing.Point(5, 167)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(56, 16)
        Me.Label104.TabIndex = 84
        Me.Label104.Text = "PF10："
        '
        'TextBox_PFC4
        '
        Me.TextBox_PFC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC4.Location = New System.Drawing.Point(325, 162)
        Me.TextBox_PFC4.Name = "TextBox_PFC4"
        Me.TextBox_PFC4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFC4.TabIndex = 102
        Me.TextBox_PFC4.Text = "0"
        Me.TextBox_PFC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PFA4
        '
        Me.TextBox_PFA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA4.Location = New System.Drawing.Point(61, 167)
        Me.TextBox_PFA4.Name = "TextBox_PFA4"
        Me.TextBox_PFA4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA4.TabIndex = 30
        Me.TextBox_PFA4.Text = "0"
        Me.TextBox_PFA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Honeydew
        Me.Label105.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label105.Location = New System.Drawing.Point(266, 137)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 16)
        Me.Label105.TabIndex = 99
        Me.Label105.Text = "S12："
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Honeydew
        Me.Label106.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label106.Location = New System.Drawing.Point(8, 138)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 16)
        Me.Label106.TabIndex = 83
        Me.Label106.Text = "S10："
        '
        'TextBox_SC4
        '
        Me.TextBox_SC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC4.Location = New System.Drawing.Point(325, 131)
        Me.TextBox_SC4.Name = "TextBox_SC4"
        Me.TextBox_SC4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SC4.TabIndex = 100
        Me.TextBox_SC4.Text = "0"
        Me.TextBox_SC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_SA4
        '
        Me.TextBox_SA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA4.Location = New System.Drawing.Point(61, 138)
        Me.TextBox_SA4.Name = "TextBox_SA4"
        Me.TextBox_SA4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA4.TabIndex = 28
        Me.TextBox_SA4.Text = "0"
        Me.TextBox_SA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Honeydew
        Me.Label107.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label107.Location = New System.Drawing.Point(266, 108)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 16)
        Me.Label107.TabIndex = 97
        Me.Label107.Text = "Q12："
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Honeydew
        Me.Label108.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label108.Location = New System.Drawing.Point(8, 109)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(48, 16)
        Me.Label108.TabIndex = 82
        Me.Label108.Text = "Q10："
        '
        'TextBox_QC4
        '
        Me.TextBox_QC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC4.Location = New System.Drawing.Point(325, 101)
        Me.TextBox_QC4.Name = "TextBox_QC4"
        Me.TextBox_QC4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QC4.TabIndex = 98
        Me.TextBox_QC4.Text = "0"
        Me.TextBox_QC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_QA4
        '
        Me.TextBox_QA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA4.Location = New System.Drawing.Point(60, 108)
        Me.TextBox_QA4.Name = "TextBox_QA4"
        Me.TextBox_QA4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA4.TabIndex = 26
        Me.TextBox_QA4.Text = "0"
        Me.TextBox_QA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Honeydew
        Me.Label145.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label145.Location = New System.Drawing.Point(266, 77)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(48, 16)
        Me.Label145.TabIndex = 95
        Me.Label145.Text = "P12："
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Honeydew
        Me.Label146.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label146.Location = New System.Drawing.Point(8, 77)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(48, 16)
        Me.Label146.TabIndex = 81
        Me.Label146.Text = "P10："
        '
        'TextBox_PC4
        '
        Me.TextBox_PC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC4.Location = New System.Drawing.Point(325, 72)
        Me.TextBox_PC4.Name = "TextBox_PC4"
        Me.TextBox_PC4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PC4.TabIndex = 96
        Me.TextBox_PC4.Text = "0"
        Me.TextBox_PC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PA4
        '
        Me.TextBox_PA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA4.Location = New System.Drawing.Point(60, 77)
        Me.TextBox_PA4.Name = "TextBox_PA4"
        Me.TextBox_PA4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA4.TabIndex = 24
        Me.TextBox_PA4.Text = "0"
        Me.TextBox_PA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Honeydew
        Me.Label147.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label147.Location = New System.Drawing.Point(266, 20)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 16)
        Me.Label147.TabIndex = 91
        Me.Label147.Text = "V12："
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Honeydew
        Me.Label148.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label148.Location = New System.Drawing.Point(8, 21)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(48, 16)
        Me.Label148.TabIndex = 79
        Me.Label148.Text = "V10："
        '
        'TextBox_VC4
        '
        Me.TextBox_VC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC4.Location = New System.Drawing.Point(325, 15)
        Me.TextBox_VC4.Name = "TextBox_VC4"
        Me.TextBox_VC4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC4.TabIndex = 92
        Me.TextBox_VC4.Text = "0"
        Me.TextBox_VC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Honeydew
        Me.Label149.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label149.Location = New System.Drawing.Point(8, 49)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(48, 16)
        Me.Label149.TabIndex = 80
        Me.Label149.Text = "I10："
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Honeydew
        Me.Label150.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label150.Location = New System.Drawing.Point(266, 48)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(48, 16)
        Me.Label150.TabIndex = 93
        Me.Label150.Text = "I12："
        '
        'TextBox_VA4
        '
        Me.TextBox_VA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA4.Location = New System.Drawing.Point(60, 17)
        Me.TextBox_VA4.Name = "TextBox_VA4"
        Me.TextBox_VA4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA4.TabIndex = 8
        Me.TextBox_VA4.Text = "0"
        Me.TextBox_VA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IC4
        '
        Me.TextBox_IC4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC4.Location = New System.Drawing.Point(325, 44)
        Me.TextBox_IC4.Name = "TextBox_IC4"
        Me.TextBox_IC4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC4.TabIndex = 94
        Me.TextBox_IC4.Text = "0"
        Me.TextBox_IC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IA4
        '
        Me.TextBox_IA4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA4.Location = New System.Drawing.Point(60, 46)
        Me.TextBox_IA4.Name = "TextBox_IA4"
        Me.TextBox_IA4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA4.TabIndex = 22
        Me.TextBox_IA4.Text = "0"
        Me.TextBox_IA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Honeydew
        Me.Label151.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label151.Location = New System.Drawing.Point(134, 163)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(56, 16)
        Me.Label151.TabIndex = 89
        Me.Label151.Text = "PF11："
        '
        'TextBox_VB4
        '
        Me.TextBox_VB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB4.Location = New System.Drawing.Point(187, 16)
        Me.TextBox_VB4.Name = "TextBox_VB4"
        Me.TextBox_VB4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB4.TabIndex = 80
        Me.TextBox_VB4.Text = "0"
        Me.TextBox_VB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Honeydew
        Me.Label152.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label152.Location = New System.Drawing.Point(134, 77)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(48, 16)
        Me.Label152.TabIndex = 83
        Me.Label152.Text = "P11："
        '
        'TextBox_PFB4
        '
        Me.TextBox_PFB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB4.Location = New System.Drawing.Point(190, 163)
        Me.TextBox_PFB4.Name = "TextBox_PFB4"
        Me.TextBox_PFB4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB4.TabIndex = 90
        Me.TextBox_PFB4.Text = "0"
        Me.TextBox_PFB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_QB4
        '
        Me.TextBox_QB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB4.Location = New System.Drawing.Point(188, 102)
        Me.TextBox_QB4.Name = "TextBox_QB4"
        Me.TextBox_QB4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB4.TabIndex = 86
        Me.TextBox_QB4.Text = "0"
        Me.TextBox_QB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB4
        '
        Me.TextBox_IB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB4.Location = New System.Drawing.Point(188, 44)
        Me.TextBox_IB4.Name = "TextBox_IB4"
        Me.TextBox_IB4.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB4.TabIndex = 82
        Me.TextBox_IB4.Text = "0"
        Me.TextBox_IB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PB4
        '
        Me.TextBox_PB4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
