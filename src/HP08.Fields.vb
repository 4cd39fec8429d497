' Declares state for the HP08 form and no methods: byte flags, a send delay, counters, totals, two
' unsigned 64-bit values, and, for each quantity from ia through f, an Integer maximum, minimum
' and average beside a Long sum.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HP08
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Private flay_receive_static As Byte
    ''' <summary>
    ''' As Byte fields, these flags hold only values from 0 to 255.
    ''' </summary>
    Private flay_display_static As Byte
    Private hand_i_over As Byte
    Private send_delay_time As Integer



    Private P_ALL, Q_ALL, S_ALL, PF_ALL As Integer
    ''' <summary>
    ''' UInt64 cannot hold negative values; its range is 0 to 18,446,744,073,709,551,615.
    ''' </summary>
    Private FKVAH, NKVAH As UInt64

    Private ia_value, ib_value, ic_value As Integer
    ''' <summary>
    ''' Every numeric field starts at 0, so min_ia_value is 0 until code assigns it.
    ''' </summary>
    Private max_ia_value, min_ia_value, avg_ia_value As Integer
    ''' <summary>
    ''' The Long sum holds far more than an Integer: adding two Integer values of 2,000,000,000
    ''' gives 4,000,000,000, which is beyond Integer's 2,147,483,647.
    ''' </summary>
    Private all_ia_value As Long

    Private max_ib_value, min_ib_value, avg_ib_value As Integer
    Private all_ib_value As Long


    Private max_ic_value, min_ic_value, avg_ic_value As Integer
    Private all_ic_value As Long

    Private max_va_value, min_va_value, avg_va_value As Integer
    Private all_va_value As Long

    Private max_vb_value, min_vb_value, avg_vb_value As Integer
    Private all_vb_value As Long

    Private max_vc_value, min_vc_value, avg_vc_value As Integer
    Private all_vc_value As Long


    Private max_pa_value, min_pa_value, avg_pa_value As Integer
    Private all_pa_value As Long

    Private max_pb_value, min_pb_value, avg_pb_value As Integer
    Private all_pb_value As Long

    Private max_pc_value, min_pc_value, avg_pc_value As Integer
    Private all_pc_value As Long

    Private max_qa_value, min_qa_value, avg_qa_value As Integer
    Private all_qa_value As Long

    Private max_qb_value, min_qb_value, avg_qb_value As Integer
    Private all_qb_value As Long

    Private max_qc_value, min_qc_value, avg_qc_value As Integer
    Private all_qc_value As Long

    Private max_p_value, min_p_value, avg_p_value As Integer
    Private all_p_value As Long

    Private max_q_value, min_q_value, avg_q_value As Integer
    Private all_q_value As Long

    Private max_s_value, min_s_value, avg_s_value As Integer
    Private all_s_value As Long

    Private max_pf_value, min_pf_value, avg_pf_value As Integer
    Private all_pf_value As Long

    Private max_f_value, min_f_value, avg_f_value As Integer
    Private all_f_value As Long


    ''' <summary>
    ''' Like the other counters, this Integer starts at 0.
    ''' </summary>
    Private calt_count As Integer
    Private calt_all_count As Integer
    Private send_data_count As Integer
    Private receive_data_count As Integer
    Private flay_receive_error As Byte
    Private flay_receive_arer As Byte

End Class
