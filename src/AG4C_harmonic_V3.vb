' Declares part of a Windows Forms window: an alarm text box, a label, a second text box, and
' three group boxes with Button_realay on/off pairs numbered 2 to 4. It also holds the form's
' class-level state: receive and display status flags, send timing values and counters, unsigned
' 64-bit counters, and per-quantity readings each with maximum, minimum, average and running
' total. It ends with a run of byte-sized error flags. Every numeric field starts at zero when the
' form is constructed.
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods in the class attach to these controls with Handles clauses,
    ''' and Friend makes them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents TextBox_V_ALARM As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each numbered realay control comes as an off and an on button, so code that changes one of
    ''' the pair usually needs to change its partner too.
    ''' </summary>
    Friend WithEvents Button_realay2_off As System.Windows.Forms.Button
    Friend WithEvents Button_realay2_on As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_realay4_off As System.Windows.Forms.Button
    Friend WithEvents Button_realay4_on As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_realay3_off As System.Windows.Forms.Button
    Friend WithEvents Button_realay3_on As System.Windows.Forms.Button
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox_u4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only code inside this class can read
    ''' or change them.
    ''' </summary>
    Dim flay_receive_static As Byte                                 '接收状态
    Dim flay_display_static As Byte                                 '显示数据状态
    Dim hand_i_over As Byte
    Dim autosend_time As Integer                                    '自动发送间隔
    Dim send_delay_time As Integer                                  '发送数据延时
    Dim v24_value As Integer
    Dim F As Integer
    Dim F2 As Integer
    Dim P_ALL As Integer
    Dim Q_ALL As Integer
    Dim S_ALL As Integer
    Dim PF_ALL As Integer
    ''' <summary>
    ''' ULong cannot go negative. Under Visual Basic's default checked arithmetic, subtracting past
    ''' zero or adding past 18,446,744,073,709,551,615 raises an OverflowException instead of
    ''' wrapping.
    ''' </summary>
    Dim FKWH As ULong
    Dim NKWH As ULong
    Dim FKVAH As ULong
    Dim NKVAH As ULong
    Dim UAFKWH As ULong
    Dim UANKWH As ULong
    Dim UBFKWH As ULong
    Dim UBNKWH As ULong
    Dim UCFKWH As ULong
    Dim UCNKWH As ULong
    Dim UA2FKWH As ULong
    Dim UA2NKWH As ULong
    Dim UB2FKWH As ULong
    Dim UB2NKWH As ULong
    Dim UC2FKWH As ULong
    Dim UC2NKWH As ULong
    Dim ia_value As Integer
    Dim ib_value As Integer
    Dim ic_value As Integer
    ''' <summary>
    ''' Each quantity from here on uses the same pattern: max, min and avg as Integer, plus a Long
    ''' total. For example, 10,000 samples near Integer.MaxValue (2,147,483,647) sum to about
    ''' 2.1e13, which fits easily in a Long.
    ''' </summary>
    Dim max_ia_value As Integer
    Dim min_ia_value As Integer
    Dim avg_ia_value As Integer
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
    Dim calt_count As Integer
    Dim calt_all_count As Integer
    Dim send_data_count As Integer                                  '发送计数器
    Dim receive_data_count As Integer                               '接收计数器
    ''' <summary>
    ''' Every error flag from here down is a Byte, so each one holds values from 0 to 255.
    ''' </summary>
    Dim flay_receive_error As Byte                                  '接收错误标志
    Dim flay_receive_arer As Byte                                   '接收帧长度错误标志
    ''' <summary>
    ''' Unlike the neighbouring flags, this one is an Integer, so it can hold values above 255.
    ''' </summary>
    Dim flay_err As Integer                                         '错误报告标志
    Dim flay_err_init_addr_fram As Byte
    Dim flay_err_init_addr_flash As Byte
    Dim flay_err_check_fram As Byte
    Dim flay_err_check_flash As Byte
    Dim flay_err_rn7302_1 As Byte
    Dim flay_err_rn7302_2 As Byte
    Dim flay_err_pt100_1 As Byte
    Dim flay_err_pt100_2 As Byte
    ''' <summary>
    ''' The TextBox_V_ALARM control has a matching name, but typed text reaches this Integer only
    ''' through an explicit conversion.
    ''' </summary>
    Dim V_ALARM As Integer

End Class
