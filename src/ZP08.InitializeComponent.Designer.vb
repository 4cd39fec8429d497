Partial Class ZP08
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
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
        Me.Label_calt_count = New System.Windows.Forms.Label()
        Me.GroupBox_VI24 = New System.Windows.Forms.GroupBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.TextBox_AVGVI24 = New System.Windows.Forms.TextBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI24 = New System.Windows.Forms.TextBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI24 = New System.Windows.Forms.TextBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.GroupBox_VI23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.TextBox_AVGVI23 = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI23 = New System.Windows.Forms.TextBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI23 = New System.Windows.Forms.TextBox()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.GroupBox_VI22 = New System.Windows.Forms.GroupBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.TextBox_AVGVI22 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI22 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI22 = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.GroupBox_VI21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBoX_AVGVI21 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI21 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI21 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox_VI20 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox_AVGVI20 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI20 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI20 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox_VI19 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_AVGVI19 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI19 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI19 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox_VI18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_AVGVI18 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_MINVI18 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_MAXVI18 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox_VI12 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi12 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox_minvi12 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi12 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox_VI11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox_avgvi11 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox_minvi11 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi11 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox_VI10 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi10 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox_minvi10 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi10 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox_VI9 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi9 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox_minvi9 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi9 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox_VI8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox_avgvi8 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox_minvi8 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi8 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox_VI7 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi7 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox_minvi7 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi7 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox_VI6 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi6 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox_minvi6 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi6 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox_VI17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox_avgvi17 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox_minvi17 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi17 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_en_calt_count = New System.Windows.Forms.CheckBox()
        Me.TextBox_calt_count = New System.Windows.Forms.TextBox()
        Me.GroupBox_VI16 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi16 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox_minvi16 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi16 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox_VI15 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi15 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox_minvi15 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi15 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox_VI5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox_avgvi5 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox_minvi5 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi5 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox_VI14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox_avgvi14 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox_minvi14 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi14 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox_VI4 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi4 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox_minvi4 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi4 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox_VI13 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi13 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox_minvi13 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi13 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupBox_VI3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi3 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_minvi3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi3 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button_clr_zero = New System.Windows.Forms.Button()
        Me.GroupBox_VI2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_avgvi2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_minvi2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox_VI1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_avgvi1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_minvi1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_maxvi1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage_show = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TextBox_DI8 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox_DI7 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TextBox_DI6 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.TextBox_DI5 = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TextBox_DI4 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TextBox_DI3 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.TextBox_DI2 = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.TextBox_DI1 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH8 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH7 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH6 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH5 = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH4 = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH3 = New System.Windows.Forms.TextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH2 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TextBox_NKWH1 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox_DV8 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.TextBox_DV7 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox_DV6 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.TextBox_DV5 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox_DV4 = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.TextBox_DV3 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.TextBox_DV2 = New System.Windows.Forms.TextBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.TextBox_DV1 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH8 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH7 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH6 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH5 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH4 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH3 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH2 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox_FKWH1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox_P8 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox_P7 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox_P6 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox_P5 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox_P4 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox_P3 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox_P2 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox_P1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox_I8 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox_I7 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox_I6 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox_I5 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox_I4 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox_I3 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox_I2 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox_I1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button_IP_INIT = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_range = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox_irange = New System.Windows.Forms.TextBox()
        Me.TextBoxRecieve = New System.Windows.Forms.RichTextBox()
        Me.TextBox_vrange = New System.Windows.Forms.TextBox()
        Me.GroupBox_A = New System.Windows.Forms.GroupBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox_V8 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox_V7 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox_V6 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox_V5 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TextBox_V4 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox_V3 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox_V2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox_V1 = New System.Windows.Forms.TextBox()
        Me.GroupBox_display = New System.Windows.Forms.GroupBox()
        Me.RadioButton_dt = New System.Windows.Forms.RadioButton()
        Me.RadioButton_jt = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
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
        Me.TabPage_F = New System.Windows.Forms.TabPage()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.Label_F20 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.TextBox_F20 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Label_F15 = New System.Windows.Forms.Label()
        Me.TextBox_F15 = New System.Windows.Forms.TextBox()
        Me.Label_F10 = New System.Windows.Forms.Label()
        Me.TextBox_F10 = New System.Windows.Forms.TextBox()
        Me.Label_F5 = New System.Windows.Forms.Label()
        Me.TextBox_F5 = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.Label_F24 = New System.Windows.Forms.Label()
        Me.TextBox_F24 = New System.Windows.Forms.TextBox()
        Me.Label_F19 = New System.Windows.Forms.Label()
        Me.TextBox_F19 = New System.Windows.Forms.TextBox()
        Me.Label_F14 = New System.Windows.Forms.Label()
        Me.TextBox_F14 = New System.Windows.Forms.TextBox()
        Me.Label_F4 = New System.Windows.Forms.Label()
        Me.TextBox_F4 = New System.Windows.Forms.TextBox()
        Me.Label_F9 = New System.Windows.Forms.Label()
        Me.TextBox_F9 = New System.Windows.Forms.TextBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Label_F23 = New System.Windows.Forms.Label()
        Me.TextBox_F23 = New System.Windows.Forms.TextBox()
        Me.Label_F18 = New System.Windows.Forms.Label()
        Me.TextBox_F18 = New System.Windows.Forms.TextBox()
        Me.Label_F13 = New System.Windows.Forms.Label()
        Me.TextBox_F13 = New System.Windows.Forms.TextBox()
        Me.Label_F3 = New System.Windows.Forms.Label()
        Me.TextBox_F3 = New System.Windows.Forms.TextBox()
        Me.Label_F8 = New System.Windows.Forms.Label()
        Me.TextBox_F8 = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.Label_F22 = New System.Windows.Forms.Label()
        Me.TextBox_F22 = New System.Windows.Forms.TextBox()
        Me.Label_F17 = New System.Windows.Forms.Label()
        Me.TextBox_F17 = New System.Windows.Forms.TextBox()
        Me.Label_F12 = New System.Windows.Forms.Label()
        Me.TextBox_F12 = New System.Windows.Forms.TextBox()
        Me.Label_F2 = New System.Windows.Forms.Label()
        Me.Label_F7 = New System.Windows.Forms.Label()
        Me.TextBox_F2 = New System.Windows.Forms.TextBox()
        Me.TextBox_F7 = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label_F21 = New System.Windows.Forms.Label()
        Me.TextBox_F21 = New System.Windows.Forms.TextBox()
        Me.Label_F16 = New System.Windows.Forms.Label()
        Me.TextBox_F16 = New System.Windows.Forms.TextBox()
        Me.Label_F11 = New System.Windows.Forms.Label()
        Me.TextBox_F11 = New System.Windows.Forms.TextBox()
        Me.Label_F1 = New System.Windows.Forms.Label()
        Me.TextBox_F1 = New System.Windows.Forms.TextBox()
        Me.Label_F6 = New System.Windows.Forms.Label()
        Me.TextBox_F6 = New System.Windows.Forms.TextBox()
        Me.TabPage_com.SuspendLayout()
        Me.TabPage_maxmin.SuspendLayout()
        Me.GroupBox_VI24.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox_VI23.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox_VI22.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox_VI21.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox_VI20.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox_VI19.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox_VI18.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox_VI12.SuspendLayout()
        Me.GroupBox_VI11.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox_VI10.SuspendLayout()
        Me.GroupBox_VI9.SuspendLayout()
        Me.GroupBox_VI8.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox_VI7.SuspendLayout()
        Me.GroupBox_VI6.SuspendLayout()
        Me.GroupBox_VI17.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox_VI16.SuspendLayout()
        Me.GroupBox_VI15.SuspendLayout()
        Me.GroupBox_VI5.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox_VI14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox_VI4.SuspendLayout()
        Me.GroupBox_VI13.SuspendLayout()
        Me.GroupBox_VI3.SuspendLayout()
        Me.GroupBox_VI2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox_VI1.SuspendLayout()
        Me.TabPage_show.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox_A.SuspendLayout()
        Me.GroupBox_display.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_F.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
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
        Me.TabPage_com.Size = New System.Drawing.Size(1183, 558)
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
        Me.RichTextBox_receive.Location = New System.Drawing.Point(3, 95)
        Me.RichTextBox_receive.Name = "RichTextBox_receive"
        Me.RichTextBox_receive.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox_receive.Size = New System.Drawing.Size(523, 161)
        Me.RichTextBox_receive.TabIndex = 0
        Me.RichTextBox_receive.Text = ""
        Me.RichTextBox_receive.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Honeydew
        Me.Label18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(361, 15)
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
        Me.Label19.Location = New System.Drawing.Point(188, 15)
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
        Me.Label20.Location = New System.Drawing.Point(10, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "发送次数："
        '
        'TabPage_maxmin
        '
        Me.TabPage_maxmin.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage_maxmin.Controls.Add(Me.Label_calt_count)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI24)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI23)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI22)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI21)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI20)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI19)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI18)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI12)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI11)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI10)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI9)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI8)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI7)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI6)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI17)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox7)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI16)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI15)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI5)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI14)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI4)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI13)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI3)
        Me.TabPage_maxmin.Controls.Add(Me.Button_clr_zero)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI2)
        Me.TabPage_maxmin.Controls.Add(Me.GroupBox_VI1)
        Me.TabPage_maxmin.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_maxmin.Name = "TabPage_maxmin"
        Me.TabPage_maxmin.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_maxmin.Size = New System.Drawing.Size(1183, 558)
        Me.TabPage_maxmin.TabIndex = 1
        Me.TabPage_maxmin.Text = "备用"
        '
        'Label_calt_count
        '
        Me.Label_calt_count.AutoSize = True
        Me.Label_calt_count.BackColor = System.Drawing.Color.Honeydew
        Me.Label_calt_count.Font = New System.Drawing.Font("宋体", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_calt_count.ForeColor = System.Drawing.Color.Black
        Me.Label_calt_count.Location = New System.Drawing.Point(986, 460)
        Me.Label_calt_count.Name = "Label_calt_count"
        Me.Label_calt_count.Size = New System.Drawing.Size(21, 22)
        Me.Label_calt_count.TabIndex = 56
        Me.Label_calt_count.Text = "0"
        Me.Label_calt_count.Visible = False
        '
        'GroupBox_VI24
        '
        Me.GroupBox_VI24.Controls.Add(Me.GroupBox31)
        Me.GroupBox_VI24.Controls.Add(Me.TextBox_AVGVI24)
        Me.GroupBox_VI24.Controls.Add(Me.Label177)
        Me.GroupBox_VI24.Controls.Add(Me.TextBox_MINVI24)
        Me.GroupBox_VI24.Controls.Add(Me.Label178)
        Me.GroupBox_VI24.Controls.Add(Me.TextBox_MAXVI24)
        Me.GroupBox_VI24.Controls.Add(Me.Label179)
        Me.GroupBox_VI24.Location = New System.Drawing.Point(1036, 299)
        Me.GroupBox_VI24.Name = "GroupBox_VI24"
        Me.GroupBox_VI24.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI24.TabIndex = 55
        Me.GroupBox_VI24.TabStop = False
        Me.GroupBox_VI24.Text = "P8:"
        Me.GroupBox_VI24.Visible = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TextBox55)
        Me.GroupBox31.Controls.Add(Me.Label174)
        Me.GroupBox31.Controls.Add(Me.TextBox56)
        Me.GroupBox31.Controls.Add(Me.Label175)
        Me.GroupBox31.Controls.Add(Me.TextBox57)
        Me.GroupBox31.Controls.Add(Me.Label176)
        Me.GroupBox31.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox31.TabIndex = 14
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "A相电流"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(72, 104)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(70, 23)
        Me.TextBox55.TabIndex = 13
        Me.TextBox55.Text = "0"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label174.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label174.Location = New System.Drawing.Point(6, 105)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(72, 16)
        Me.Label174.TabIndex = 12
        Me.Label174.Text = "平均值："
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(72, 65)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(70, 23)
        Me.TextBox56.TabIndex = 11
        Me.TextBox56.Text = "0"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label175.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label175.Location = New System.Drawing.Point(6, 67)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(72, 16)
        Me.Label175.TabIndex = 10
        Me.Label175.Text = "最小值："
        '
        'TextBox57
        '
        Me.TextBox57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(72, 31)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(70, 23)
        Me.TextBox57.TabIndex = 9
        Me.TextBox57.Text = "0"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label176.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label176.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label176.Location = New System.Drawing.Point(6, 31)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(72, 16)
        Me.Label176.TabIndex = 8
        Me.Label176.Text = "最大值："
        '
        'TextBox_AVGVI24
        '
        Me.TextBox_AVGVI24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_AVGVI24.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_AVGVI24.Name = "TextBox_AVGVI24"
        Me.TextBox_AVGVI24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_AVGVI24.TabIndex = 13
        Me.TextBox_AVGVI24.Text = "0"
        Me.TextBox_AVGVI24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Honeydew
        Me.Label177.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label177.Location = New System.Drawing.Point(6, 105)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(63, 14)
        Me.Label177.TabIndex = 12
        Me.Label177.Text = "平均值："
        '
        'TextBox_MINVI24
        '
        Me.TextBox_MINVI24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI24.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI24.Name = "TextBox_MINVI24"
        Me.TextBox_MINVI24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI24.TabIndex = 11
        Me.TextBox_MINVI24.Text = "0"
        Me.TextBox_MINVI24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Honeydew
        Me.Label178.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label178.Location = New System.Drawing.Point(6, 67)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(63, 14)
        Me.Label178.TabIndex = 10
        Me.Label178.Text = "最小值："
        '
        'TextBox_MAXVI24
        '
        Me.TextBox_MAXVI24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI24.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI24.Name = "TextBox_MAXVI24"
        Me.TextBox_MAXVI24.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI24.TabIndex = 9
        Me.TextBox_MAXVI24.Text = "0"
        Me.TextBox_MAXVI24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Honeydew
        Me.Label179.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label179.Location = New System.Drawing.Point(6, 31)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(63, 14)
        Me.Label179.TabIndex = 8
        Me.Label179.Text = "最大值："
        '
        'GroupBox_VI23
        '
        Me.GroupBox_VI23.Controls.Add(Me.GroupBox29)
        Me.GroupBox_VI23.Controls.Add(Me.TextBox_AVGVI23)
        Me.GroupBox_VI23.Controls.Add(Me.Label167)
        Me.GroupBox_VI23.Controls.Add(Me.TextBox_MINVI23)
        Me.GroupBox_VI23.Controls.Add(Me.Label172)
        Me.GroupBox_VI23.Controls.Add(Me.TextBox_MAXVI23)
        Me.GroupBox_VI23.Controls.Add(Me.Label173)
        Me.GroupBox_VI23.Location = New System.Drawing.Point(891, 297)
        Me.GroupBox_VI23.Name = "GroupBox_VI23"
        Me.GroupBox_VI23.Size = New System.Drawing.Size(137, 141)
        Me.GroupBox_VI23.TabIndex = 54
        Me.GroupBox_VI23.TabStop = False
        Me.GroupBox_VI23.Text = "P7:"
        Me.GroupBox_VI23.Visible = False
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.TextBox49)
        Me.GroupBox29.Controls.Add(Me.Label164)
        Me.GroupBox29.Controls.Add(Me.TextBox50)
        Me.GroupBox29.Controls.Add(Me.Label165)
        Me.GroupBox29.Controls.Add(Me.TextBox51)
        Me.GroupBox29.Controls.Add(Me.Label166)
        Me.GroupBox29.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(167, 148)
        Me.GroupBox29.TabIndex = 14
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "A相电流"
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(72, 104)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(70, 23)
        Me.TextBox49.TabIndex = 13
        Me.TextBox49.Text = "0"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label164.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label164.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label164.Location = New System.Drawing.Point(6, 105)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(72, 16)
        Me.Label164.TabIndex = 12
        Me.Label164.Text = "平均值："
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(72, 65)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(70, 23)
        Me.TextBox50.TabIndex = 11
        Me.TextBox50.Text = "0"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label165.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label165.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label165.Location = New System.Drawing.Point(6, 67)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(72, 16)
        Me.Label165.TabIndex = 10
        Me.Label165.Text = "最小值："
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(72, 31)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(70, 23)
        Me.TextBox51.TabIndex = 9
        Me.TextBox51.Text = "0"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label166.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label166.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label166.Location = New System.Drawing.Point(6, 31)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(72, 16)
        Me.Label166.TabIndex = 8
        Me.Label166.Text = "最大值："
        '
        'TextBox_AVGVI23
        '
        Me.TextBox_AVGVI23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_AVGVI23.Location = New System.Drawing.Point(62, 103)
        Me.TextBox_AVGVI23.Name = "TextBox_AVGVI23"
        Me.TextBox_AVGVI23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_AVGVI23.TabIndex = 13
        Me.TextBox_AVGVI23.Text = "0"
        Me.TextBox_AVGVI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Honeydew
        Me.Label167.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Location = New System.Drawing.Point(6, 105)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(63, 14)
        Me.Label167.TabIndex = 12
        Me.Label167.Text = "平均值："
        '
        'TextBox_MINVI23
        '
        Me.TextBox_MINVI23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MINVI23.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_MINVI23.Name = "TextBox_MINVI23"
        Me.TextBox_MINVI23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MINVI23.TabIndex = 11
        Me.TextBox_MINVI23.Text = "0"
        Me.TextBox_MINVI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Honeydew
        Me.Label172.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label172.Location = New System.Drawing.Point(6, 67)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(63, 14)
        Me.Label172.TabIndex = 10
        Me.Label172.Text = "最小值："
        '
        'TextBox_MAXVI23
        '
        Me.TextBox_MAXVI23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_MAXVI23.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_MAXVI23.Name = "TextBox_MAXVI23"
        Me.TextBox_MAXVI23.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_MAXVI23.TabIndex = 9
        Me.TextBox_MAXVI23.Text = "0"
        Me.TextBox_MAXVI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Honeydew
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
