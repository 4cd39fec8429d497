' Declares a Windows Forms window whose group boxes each pair labels with text boxes for the
' maximum, minimum and average of frequency, total and per-phase power, and power factor.
' Alongside the controls sit private fields for receive and display flags, send timing, live
' readings, and per-phase and total maximum, minimum, average and all_ values. Send, receive and
' error counters complete the fields. WithEvents on each control lets event handlers attach to it
' through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AJ3220
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives any code in the same assembly access to these controls. Because of WithEvents,
    ''' assigning a new control to one of these fields moves its Handles-bound handlers over to that
    ''' new instance.
    ''' </summary>
    Friend WithEvents Label99 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each suffixed group box holds three text box and label pairs named max, min and avg, and the
    ''' suffix (pa, f, pf, s, q, p) matches a set of quantity fields further down.
    ''' </summary>
    Friend WithEvents GroupBox_PA As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgpa As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minpa As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxpa As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_F As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unlike the suffixed boxes, GroupBox6, GroupBox16, TextBox10 to TextBox12 and TextBox22 to
    ''' TextBox24 have only numbered names, so nothing in their names ties them to a quantity.
    ''' </summary>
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

    '接收数据标志位
    Dim flay_receive_static As Byte
    ''' <summary>
    ''' Declared with Dim at class scope, these flags are Private to the form, range from 0 to 255
    ''' as Byte, and start at 0 when the form is created.
    ''' </summary>
    Dim flay_display_static As Byte


    Dim hand_i_over As Byte
    Dim autosend_time As Integer    '自动发送延时
    Dim send_delay_time As Integer     '发送延时
    '数据显示专用
    Dim F As Integer                '频率
    ''' <summary>
    ''' These readings are signed Integer, so they can hold negative values down to -2,147,483,648.
    ''' </summary>
    Dim P_ALL As Integer            '总有功
    Dim Q_ALL As Integer            '总无功
    Dim S_ALL As Integer            '总视在
    Dim PF_ALL As Integer           '总功率因数
    ''' <summary>
    ''' The energy fields are unsigned 64-bit ULong, ranging from 0 to 18,446,744,073,709,551,615,
    ''' so forward and reverse energy are kept as separate non-negative fields rather than one
    ''' signed value.
    ''' </summary>
    Dim FKWH As ULong                '正向有功电能
    Dim NKWH As ULong                '逆向有功电能
    Dim FKVAH As ULong               '正向视在电能
    Dim NKVAH As ULong               '逆向视在电能
    ''' <summary>
    ''' Only current has bare per-phase value fields; the voltage and power groups below keep only
    ''' their max, min, avg and all_ fields.
    ''' </summary>
    Dim ia_value As Integer
    Dim ib_value As Integer
    Dim ic_value As Integer
    ''' <summary>
    ''' Each quantity has four fields: Integer max, min and avg, plus an Int64 all_ field. The wider
    ''' type leaves room beyond Int32; for example, 1,000 values of 3,000,000 add up to
    ''' 3,000,000,000, which is above Integer.MaxValue (2,147,483,647) yet well inside Int64.
    ''' </summary>
    Dim max_ia_value As Integer
    Dim min_ia_value As Integer
    Dim avg_ia_value As Integer
    Dim all_ia_value As Int64
    Dim max_ib_value As Integer
    Dim min_ib_value As Integer
    Dim avg_ib_value As Integer
    Dim all_ib_value As Int64
    Dim max_ic_value As Integer
    Dim min_ic_value As Integer
    Dim avg_ic_value As Integer
    Dim all_ic_value As Int64

    ''' <summary>
    ''' Phase voltages a, b and c follow the same four-field pattern.
    ''' </summary>
    Dim max_va_value As Integer
    Dim min_va_value As Integer
    Dim avg_va_value As Integer
    Dim all_va_value As Int64
    Dim max_vb_value As Integer
    Dim min_vb_value As Integer
    Dim avg_vb_value As Integer
    Dim all_vb_value As Int64
    Dim max_vc_value As Integer
    Dim min_vc_value As Integer
    Dim avg_vc_value As Integer
    Dim all_vc_value As Int64

    ''' <summary>
    ''' Active power for phases a, b and c; the pa set lines up with the avgpa, minpa and maxpa text
    ''' boxes in GroupBox_PA.
    ''' </summary>
    Dim max_pa_value As Integer
    Dim min_pa_value As Integer
    Dim avg_pa_value As Integer
    Dim all_pa_value As Int64
    Dim max_pb_value As Integer
    Dim min_pb_value As Integer
    Dim avg_pb_value As Integer
    Dim all_pb_value As Int64
    Dim max_pc_value As Integer
    Dim min_pc_value As Integer
    Dim avg_pc_value As Integer
    Dim all_pc_value As Int64

    ''' <summary>
    ''' Reactive power for phases a, b and c, in the same four-field pattern.
    ''' </summary>
    Dim max_qa_value As Integer
    Dim min_qa_value As Integer
    Dim avg_qa_value As Integer
    Dim all_qa_value As Int64
    Dim max_qb_value As Integer
    Dim min_qb_value As Integer
    Dim avg_qb_value As Integer
    Dim all_qb_value As Int64
    Dim max_qc_value As Integer
    Dim min_qc_value As Integer
    Dim avg_qc_value As Integer
    Dim all_qc_value As Int64

    ''' <summary>
    ''' The p, q, s, pf and f sets each have a matching GroupBox_P, GroupBox_Q, GroupBox_S,
    ''' GroupBox_PF or GroupBox_F with avg, min and max text boxes.
    ''' </summary>
    Dim max_p_value As Integer
    Dim min_p_value As Integer
    Dim avg_p_value As Integer
    Dim all_p_value As Int64
    Dim max_q_value As Integer
    Dim min_q_value As Integer
    Dim avg_q_value As Integer
    Dim all_q_value As Int64
    Dim max_s_value As Integer
    Dim min_s_value As Integer
    Dim avg_s_value As Integer
    Dim all_s_value As Int64
    Dim max_pf_value As Integer
    Dim min_pf_value As Integer
    Dim avg_pf_value As Integer
    Dim all_pf_value As Int64
    ''' <summary>
    ''' Every one of these fields starts at 0 when the form is created, so a min field holds 0, not
    ''' Integer.MaxValue, until it is first assigned.
    ''' </summary>
    Dim max_f_value As Integer
    Dim min_f_value As Integer
    Dim avg_f_value As Integer
    Dim all_f_value As Int64


    ''' <summary>
    ''' All four counters are Integer and start at 0.
    ''' </summary>
    Dim calt_count As Integer
    Dim calt_all_count As Integer
    Dim send_data_count As Integer
    Dim receive_data_count As Integer
    ''' <summary>
    ''' Both error flags are Byte, from 0 to 255, and start at 0.
    ''' </summary>
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte


End Class
