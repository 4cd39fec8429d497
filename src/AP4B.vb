' Declares the fields of a Windows Forms window: the controls it shows and the numeric state kept
' beside them. Quantities named F, PF, S, Q and P each get a GroupBox with labelled text boxes for
' maximum, minimum and average, along with buttons, two combo boxes and three radio buttons. In
' parallel, each of these quantities and the per-phase i, v, p and q values get an Int32
' max/min/avg trio plus an Int64 total. Because the class is Partial, these members merge with
' every other declaration of AP4B into one form class, so its code reaches them directly.
Imports System.Threading
Imports System.IO.Ports
Imports Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AP4B
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents lets
    ''' methods of the class attach to the control's events through a Handles clause, and assigning
    ''' a different control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents TextBox_maxpa As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_F As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox_avgf As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minf As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxf As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_PF As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgpf As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minpf As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxpf As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_S As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgs As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mins As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxs As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Q As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox_avgq As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minq As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxq As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_P As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgp As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minp As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxp As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Button_OUTZERO As System.Windows.Forms.Button
    Friend WithEvents Button_input_range As System.Windows.Forms.Button
    ''' <summary>
    ''' ComboBox_INTPUT_RANGE is spelled as it stands, so any Handles clause or reference must use
    ''' that exact name.
    ''' </summary>
    Friend WithEvents ComboBox_INPUT_TYPE As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_TEMP As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_INTPUT_RANGE As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Radio buttons that share one parent container are mutually exclusive, so checking one of
    ''' these clears the others in that same container.
    ''' </summary>
    Friend WithEvents RadioButton_PA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PB As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' A Dim at class level in a class declares a Private field, so only AP4B's own code can change
    ''' this state. Every numeric field and flag starts at zero when the form is created.
    ''' </summary>
    Dim flay_receive_static As Byte    '接收静止寄存器
    Dim flay_display_static As Byte    '显示静止寄存器
    Dim hand_i_over As Byte
    Dim autosend_time As Integer       '自动发送时间
    Dim send_delay_time As Integer     '延时上传时间
    ''' <summary>
    ''' These Int32 fields are signed and so can hold negative values, unlike the UInt64 energy
    ''' fields below.
    ''' </summary>
    Dim F As Int32                     '频率
    Dim P_ALL As Int32                 '平均有功
    Dim Q_ALL As Int32                 '平均无功
    Dim S_ALL As Int32                 '总视在
    Dim PF_ALL As Int32                '总功率因数
    ''' <summary>
    ''' UInt64 holds only values from 0 to about 1.8e19. With VB's default integer overflow
    ''' checking, subtracting below zero or adding past the top throws OverflowException.
    ''' </summary>
    Dim FKWH As UInt64                 '正电能
    Dim NKWH As UInt64                 '反电能
    Dim FKVAH As UInt64                '正视在能
    Dim NKVAH As UInt64                '反视在能
    Dim TEMP As Int32                  '温度
    Dim INPUT_TYPE As Int32            '输入信号类型
    Dim INPUT_RANGE As Int32           'A通道输入动态范围

    Dim ia_value As Int32
    Dim ib_value As Int32
    Dim ic_value As Int32

    ''' <summary>
    ''' Each quantity from here on repeats the same four-field pattern, max, min and avg as Int32
    ''' and all as Int64, so a new quantity needs all four.
    ''' </summary>
    Dim max_ia_value As Int32
    Dim min_ia_value As Int32
    Dim avg_ia_value As Int32
    ''' <summary>
    ''' The Int64 total is wider than the Int32 readings. Its maximum, 9,223,372,036,854,775,807,
    ''' divided by the Int32 maximum, 2,147,483,647, is about 4.29 billion, so that many
    ''' maximum-size Int32 values can be added before it overflows.
    ''' </summary>
    Dim all_ia_value As Int64

    Dim max_ib_value As Int32
    Dim min_ib_value As Int32
    Dim avg_ib_value As Int32
    Dim all_ib_value As Int64

    Dim max_ic_value As Int32
    Dim min_ic_value As Int32
    Dim avg_ic_value As Int32
    Dim all_ic_value As Int64

    Dim max_va_value As Int32
    Dim min_va_value As Int32
    Dim avg_va_value As Int32
    Dim all_va_value As Int64

    Dim max_vb_value As Int32
    Dim min_vb_value As Int32
    Dim avg_vb_value As Int32
    Dim all_vb_value As Int64

    Dim max_vc_value As Int32
    Dim min_vc_value As Int32
    Dim avg_vc_value As Int32
    Dim all_vc_value As Int64

    Dim max_pa_value As Int32
    Dim min_pa_value As Int32
    Dim avg_pa_value As Int32
    Dim all_pa_value As Int64

    Dim max_pb_value As Int32
    Dim min_pb_value As Int32
    Dim avg_pb_value As Int32
    Dim all_pb_value As Int64

    Dim max_pc_value As Int32
    Dim min_pc_value As Int32
    Dim avg_pc_value As Int32
    Dim all_pc_value As Int64


    Dim max_qa_value As Int32
    Dim min_qa_value As Int32
    Dim avg_qa_value As Int32
    Dim all_qa_value As Int64

    Dim max_qb_value As Int32
    Dim min_qb_value As Int32
    Dim avg_qb_value As Int32
    Dim all_qb_value As Int64

    Dim max_qc_value As Int32
    Dim min_qc_value As Int32
    Dim avg_qc_value As Int32
    Dim all_qc_value As Int64

    Dim max_p_value As Int32
    Dim min_p_value As Int32
    Dim avg_p_value As Int32
    Dim all_p_value As Int64

    Dim max_q_value As Int32
    Dim min_q_value As Int32
    Dim avg_q_value As Int32
    Dim all_q_value As Int64

    Dim max_s_value As Int32
    Dim min_s_value As Int32
    Dim avg_s_value As Int32
    Dim all_s_value As Int64

    Dim max_pf_value As Int32
    Dim min_pf_value As Int32
    Dim avg_pf_value As Int32
    Dim all_pf_value As Int64

    Dim max_f_value As Int32
    Dim min_f_value As Int32
    Dim avg_f_value As Int32
    Dim all_f_value As Int64


    ''' <summary>
    ''' Both counters are Int32. With overflow checking on, adding 1 to 2,147,483,647 throws
    ''' OverflowException instead of wrapping.
    ''' </summary>
    Dim calt_count As Int32            '校准计数
    Dim calt_all_count As Int32        '核对校准次数

    ''' <summary>
    ''' These frame counters have the same Int32 limit: past 2,147,483,647 frames, a plain increment
    ''' throws.
    ''' </summary>
    Dim send_data_count As Int32       '发送帧数
    Dim receive_data_count As Int32    '接收帧数

    ''' <summary>
    ''' The Byte flags hold 0 to 255, and they start at 0 with the rest of the form's fields.
    ''' </summary>
    Dim flay_receive_error As Byte     '串口接收错误
    Dim flay_receive_arer As Byte
    Dim flay_read_pwm As Byte         '校准标志

End Class
