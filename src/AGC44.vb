' Partial Windows Forms class that declares the form's twelve labels, twelve text boxes and six
' buttons, together with private numeric state fields. This part contains no methods, so every
' field here is read and written by code in other parts of the class. The text boxes are grouped
' by the suffixes A1, B1 and C1, four per group, and each is paired with a label. The designer
' attribute marks the control declarations as generated layout code, which the Forms designer may
' regenerate.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AGC44
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Standard designer container; nothing in this part assigns it, so it stays Nothing unless
    ''' other code creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets any partial part of this class attach handlers with Handles clauses,
    ''' and those handlers are rebound automatically whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NVARHC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FVARHC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FKWHC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWHC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NVARHB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FVARHB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FKWHB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWHB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NVARHA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FVARHA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FKWHA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWHA1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_SNKVARH_CLEAR As System.Windows.Forms.Button
    Friend WithEvents Button_SNKWH_CLEAR As System.Windows.Forms.Button
    Friend WithEvents Button_SFKVARH As System.Windows.Forms.Button
    Friend WithEvents Button_SFKWH_CLEAR As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Byte flags range from 0 to 255 and start at 0 when the form is created; assigning a value
    ''' outside that range throws OverflowException.
    ''' </summary>
    Private flay_receive_static As Byte '接收帧结构标记 
    Private flay_display_static As Byte '显示标志

    Private hand_i_over As Byte '手动开关电流之后要进行三次读值

    Private autosend_time As Integer '定时发送时标
    Private send_delay_time As Integer '发送延时时标

    Private F As Int32
    Private P_ALL As Int32
    Private Q_ALL As Int32
    Private S_ALL As Int32
    Private PF_ALL As Int32
    '能量
    Private FKWH As ULong
    ''' <summary>
    ''' ULong cannot go below zero. With default overflow checking, a subtraction that would go
    ''' negative, or CULng of a negative value, throws OverflowException instead of wrapping.
    ''' </summary>
    Private NKWH As ULong
    Private FKVAH As ULong
    Private NKVAH As ULong

    '能量

    Private ia_value As Int32
    ''' <summary>
    ''' Per-phase values are signed Int32, so unlike the ULong energy totals they can hold negative
    ''' numbers.
    ''' </summary>
    Private ib_value As Int32
    Private ic_value As Int32

    '值域测试参数
    Private max_ia_value As Int32
    Private min_ia_value As Int32
    Private avg_ia_value As Int32
    ''' <summary>
    ''' An Int64 running total has about 2^32 times the range of an Int32, so roughly four billion
    ''' maximum-size Int32 values fit before overflow. Storing an average back into the Int32 avg
    ''' field needs a narrowing conversion such as CInt, which throws OverflowException if the
    ''' quotient is out of range, including Infinity from a zero count.
    ''' </summary>
    Private all_ia_value As Int64
    Private max_ib_value As Int32
    Private min_ib_value As Int32
    Private avg_ib_value As Int32
    Private all_ib_value As Int64
    Private max_ic_value As Int32
    Private min_ic_value As Int32
    Private avg_ic_value As Int32
    Private all_ic_value As Int64

    Private max_va_value As Int32
    Private min_va_value As Int32
    Private avg_va_value As Int32
    Private all_va_value As Int64
    Private max_vb_value As Int32
    Private min_vb_value As Int32
    Private avg_vb_value As Int32
    Private all_vb_value As Int64
    Private max_vc_value As Int32
    Private min_vc_value As Int32
    Private avg_vc_value As Int32
    Private all_vc_value As Int64

    Private max_pa_value As Int32
    Private min_pa_value As Int32
    Private avg_pa_value As Int32
    Private all_pa_value As Int64
    Private max_pb_value As Int32
    Private min_pb_value As Int32
    Private avg_pb_value As Int32
    Private all_pb_value As Int64
    Private max_pc_value As Int32
    Private min_pc_value As Int32
    Private avg_pc_value As Int32
    Private all_pc_value As Int64

    Private max_qa_value As Int32
    Private min_qa_value As Int32
    Private avg_qa_value As Int32
    Private all_qa_value As Int64
    Private max_qb_value As Int32
    Private min_qb_value As Int32
    Private avg_qb_value As Int32
    Private all_qb_value As Int64
    Private max_qc_value As Int32
    Private min_qc_value As Int32
    Private avg_qc_value As Int32
    Private all_qc_value As Int64

    Private max_p_value As Int32
    Private min_p_value As Int32
    Private avg_p_value As Int32
    Private all_p_value As Int64
    Private max_q_value As Int32
    Private min_q_value As Int32
    Private avg_q_value As Int32
    Private all_q_value As Int64
    Private max_s_value As Int32
    Private min_s_value As Int32
    Private avg_s_value As Int32
    Private all_s_value As Int64
    Private max_pf_value As Int32
    Private min_pf_value As Int32
    Private avg_pf_value As Int32
    Private all_pf_value As Int64

    Private max_f_value As Int32
    Private min_f_value As Int32
    Private avg_f_value As Int32
    Private all_f_value As Int64

    '通讯参数
    Private calt_count As Int32
    ''' <summary>
    ''' Counters start at 0. With default integer overflow checking, incrementing past 2,147,483,647
    ''' throws OverflowException rather than wrapping to a negative value.
    ''' </summary>
    Private calt_all_count As Int32
    Private send_data_count As Int32
    Private receive_data_count As Int32
    ''' <summary>
    ''' Both flags are Byte and start at 0, so any check on them sees 0 until some code sets them.
    ''' </summary>
    Private flay_receive_error As Byte
    Private flay_receive_arer As Byte
End Class
