' Declares a Windows Forms window's controls and the per-instance numeric state that sits behind
' them. The controls are Friend WithEvents fields, so any method with a matching Handles clause
' receives their events, and assigning a new control to one of these fields moves those handlers
' to it. The numeric fields come in groups of four per measured quantity (max, min, avg and all),
' next to byte flags, timing values and counters. None of them has an initializer, so each starts
' at zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents Label_F20 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Label_F15 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F15 As System.Windows.Forms.TextBox
    Friend WithEvents Label_F10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F10 As System.Windows.Forms.TextBox
    Friend WithEvents Label_F5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F5 As System.Windows.Forms.TextBox
    Friend WithEvents Button_CUT_ZERO As System.Windows.Forms.Button
    Friend WithEvents Button_range_zero As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox_fbl As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Button_fbl As System.Windows.Forms.Button
    Friend WithEvents Button_range_i_zero As System.Windows.Forms.Button
    Friend WithEvents Button_range_v_zero As System.Windows.Forms.Button

    ''' <summary>
    ''' Byte fields hold only 0 to 255. Assigning a wider value outside that range throws
    ''' OverflowException rather than wrapping around.
    ''' </summary>
    Private flay_receive_static As Byte
    Private flay_display_static As Byte
    Private hand_i_over As Byte    '手动量程
    Private autosend_time As Integer    '上报时间
    Private send_delay_time As Integer    'send发送时间,计算时间

    ''' <summary>
    ''' Dim at class level declares Private fields, the same access as the explicit Private ones
    ''' above.
    ''' </summary>
    Dim P_ALL As Integer
    Dim Q_ALL As Integer
    Dim S_ALL As Integer
    Dim PF_ALL As Integer
    ''' <summary>
    ''' ULong is unsigned 64-bit, so it can never go below zero. Under Visual Basic's default
    ''' integer checks, a subtraction that would go negative raises OverflowException.
    ''' </summary>
    Dim FKWH As ULong    '正向有功电能
    Dim NKWH As ULong
    Dim FKVAH As ULong
    Dim NKVAH As ULong

    Dim ia_value As Integer
    Dim ib_value As Integer
    Dim ic_value As Integer

    Dim max_ia_value As Integer
    Dim min_ia_value As Integer
    Dim avg_ia_value As Integer

    ''' <summary>
    ''' Long is 64-bit, wider than the Integer fields next to it. A total of ten thousand values of
    ''' 300,000 each, 3,000,000,000, fits here but would overflow an Integer.
    ''' </summary>
    Dim all_ia_value As Long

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
    '功率
    Dim max_pa_value As Integer
    ''' <summary>
    ''' Because no initializer is given, this holds zero until it is first assigned, like every
    ''' numeric field in the class.
    ''' </summary>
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

    Dim calt_count As Integer
    Dim calt_all_count As Integer    '精度统计数据
    ''' <summary>
    ''' Integer counters top out at 2,147,483,647. Under default checks, incrementing past that
    ''' raises OverflowException instead of wrapping to a negative value.
    ''' </summary>
    Dim send_data_count As Integer
    Dim receive_data_count As Integer
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte


End Class
