' Declares a Windows Forms window, marked as designer-generated, that pairs labelled text boxes,
' group boxes and buttons with a large set of class-level numeric fields. The controls are
' declared Friend WithEvents, so methods can bind to their events with Handles clauses and other
' code in the same assembly can reach them. The numeric fields mostly come in sets of four per
' named quantity: a maximum, a minimum and an average as Integer, plus a running sum as Long.
' Alongside them sit live per-phase values, Byte flags, timing settings and send/receive counters,
' and every field starts at zero until code assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AG4C
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer can hold components and dispose them all together when the container itself is
    ''' disposed; this field is Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets methods bind to a control's events through Handles, and reassigning
    ''' the field moves those bindings to the new instance automatically.
    ''' </summary>
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_PA As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgpa As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minpa As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' Buttons raise Click through the same WithEvents wiring; their declared type alone decides
    ''' which events a Handles clause can name.
    ''' </summary>
    Friend WithEvents Button_range As System.Windows.Forms.Button
    Friend WithEvents Button_CUT_ZERO As System.Windows.Forms.Button
    Friend WithEvents Button_eng_cls As System.Windows.Forms.Button
    Friend WithEvents Button_SAMPLE_TIME As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

    ''' <summary>
    ''' A Byte field holds only 0 to 255, so under Visual Basic's default overflow checking,
    ''' assigning 256 throws an OverflowException.
    ''' </summary>
    Dim flay_receive_static As Byte
    Dim flay_display_static As Byte
    Dim hand_i_over As Byte
    ''' <summary>
    ''' A plain Dim at class level makes a field Private, so only code inside this class can read or
    ''' change these settings and counters.
    ''' </summary>
    Dim autosend_time As Integer
    Dim send_delay_time As Integer
    ''' <summary>
    ''' These single Integer totals are separate from the Long running sums such as all_p_value;
    ''' being Integer, they cannot hold a value past 2,147,483,647.
    ''' </summary>
    Dim F As Integer
    Dim P_ALL As Integer
    Dim Q_ALL As Integer
    Dim S_ALL As Integer
    Dim PF_ALL As Integer
    ''' <summary>
    ''' ULong holds 0 to 18,446,744,073,709,551,615, so these four totals can never be negative, and
    ''' any subtraction that would drop below zero throws an OverflowException.
    ''' </summary>
    Dim FKWH As ULong
    Dim NKWH As ULong
    Dim FKVAH As ULong
    Dim NKVAH As ULong
    Dim ia_value As Integer  '用于实时更新显示
    Dim ib_value As Integer
    Dim ic_value As Integer
    ''' <summary>
    ''' A maximum starts at 0 like every numeric field, so if every sample is negative, the running
    ''' maximum stays 0 unless it is seeded from the first sample.
    ''' </summary>
    Dim max_ia_value As Integer  '用于校准过程中最大值的捕获
    ''' <summary>
    ''' With positive samples such as 220, an unseeded running minimum would stay at its starting 0,
    ''' so it needs a first-sample seed before comparisons are meaningful.
    ''' </summary>
    Dim min_ia_value As Integer  '用于校准过程中最小值的捕获
    ''' <summary>
    ''' If assigned from sum / count, the Double result rounds to even when stored as Integer: 7 / 2
    ''' = 3.5 stores 4 and 5 / 2 = 2.5 stores 2, while 7 \ 2 gives 3.
    ''' </summary>
    Dim avg_ia_value As Integer  '用于校准过程中平均值的整理显示
    ''' <summary>
    ''' The sum is Long while the samples are Integer: two samples of 1,500,000,000 add to
    ''' 3,000,000,000, which exceeds Integer's limit but fits easily in a Long.
    ''' </summary>
    Dim all_ia_value As Long '用于校准过程中总和的计算
    Dim max_ib_value As Integer
    Dim min_ib_value As Integer
    Dim avg_ib_value As Integer
    Dim all_ib_value As Long
    Dim max_ic_value As Integer
    Dim min_ic_value As Integer
    Dim avg_ic_value As Integer
    Dim all_ic_value As Long
    Dim max_va_value As Integer
    Dim min_va_value As Integer
    Dim avg_va_value As Integer
    Dim all_va_value As Long
    Dim max_vb_value As Integer
    Dim min_vb_value As Integer
    Dim avg_vb_value As Integer
    Dim all_vb_value As Long
    Dim max_vc_value As Integer
    Dim min_vc_value As Integer
    Dim avg_vc_value As Integer
    Dim all_vc_value As Long
    Dim max_pa_value As Integer
    Dim min_pa_value As Integer
    Dim avg_pa_value As Integer
    Dim all_pa_value As Long
    Dim max_pb_value As Integer
    Dim min_pb_value As Integer
    Dim avg_pb_value As Integer
    Dim all_pb_value As Long
    Dim max_pc_value As Integer
    Dim min_pc_value As Integer
    Dim avg_pc_value As Integer
    Dim all_pc_value As Long
    Dim max_qa_value As Integer
    Dim min_qa_value As Integer
    Dim avg_qa_value As Integer
    Dim all_qa_value As Long
    Dim max_qb_value As Integer
    Dim min_qb_value As Integer
    Dim avg_qb_value As Integer
    Dim all_qb_value As Long
    Dim max_qc_value As Integer
    Dim min_qc_value As Integer
    Dim avg_qc_value As Integer
    Dim all_qc_value As Long
    Dim max_p_value As Integer
    Dim min_p_value As Integer
    Dim avg_p_value As Integer
    Dim all_p_value As Long
    Dim max_q_value As Integer
    Dim min_q_value As Integer
    Dim avg_q_value As Integer
    Dim all_q_value As Long
    Dim max_s_value As Integer
    Dim min_s_value As Integer
    Dim avg_s_value As Integer
    Dim all_s_value As Long
    Dim max_pf_value As Integer
    Dim min_pf_value As Integer
    Dim avg_pf_value As Integer
    Dim all_pf_value As Long
    Dim max_f_value As Integer
    Dim min_f_value As Integer
    Dim avg_f_value As Integer
    Dim all_f_value As Long
    ''' <summary>
    ''' These counters are Integer and top out at 2,147,483,647. A zero count makes sum \ count
    ''' throw a DivideByZeroException, so any average taken from them needs a nonzero count.
    ''' </summary>
    Dim calt_count As Integer
    Dim calt_all_count As Integer
    Dim send_data_count As Integer
    Dim receive_data_count As Integer
    ''' <summary>
    ''' These two flags are Byte rather than Boolean, so each can carry up to 256 distinct states
    ''' instead of just two.
    ''' </summary>
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte

End Class
