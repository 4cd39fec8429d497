' Declares the form's controls and the state that every member of the class shares: button, label
' and text box references, byte-sized status flags, two timing settings, totals, energy counters,
' send and receive counts and, for each measured quantity, a maximum, minimum, average and 64-bit
' running total. Nothing here executes. Every field is a per-instance member of the form, so all
' code in the partial class reads and writes the same values. The imports bring serial-port and
' threading types into scope for the class.
Imports System.IO.Ports
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handlers written with a Handles clause attach to
    ''' them. Reassigning one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label_vi16 As System.Windows.Forms.Label
    Friend WithEvents Label_vi11 As System.Windows.Forms.Label
    Friend WithEvents Label_vi1 As System.Windows.Forms.Label
    Friend WithEvents Label_vi6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_i_channl As System.Windows.Forms.TextBox
    Friend WithEvents Label_i_channl As System.Windows.Forms.Label
    Friend WithEvents TextBox_v_channl As System.Windows.Forms.TextBox
    Friend WithEvents Label_v_channl As System.Windows.Forms.Label
    Friend WithEvents Button_CUT_ZERO As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button_hand_cal As System.Windows.Forms.Button
    Friend WithEvents Button_max As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button_init As System.Windows.Forms.Button
    Friend WithEvents TextBox_fbl As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Button_fbl As System.Windows.Forms.Button

    ''' <summary>
    ''' These flags are Byte rather than Boolean, so each can hold any value from 0 to 255 instead
    ''' of just two states.
    ''' </summary>
    Private flay_receive_static As Byte   '数据接收状态标志
    Private flay_display_static As Byte    '数据显示状态标志
    Private hand_i_over As Byte      '手动设置的比例系数是否有效

    Private autosend_time As Integer
    ''' <summary>
    ''' The unit of this delay and of autosend_time is not fixed by any declaration here.
    ''' </summary>
    Private send_delay_time As Integer     '每个命令之间的延时 
    '校准模式前 数据处理全局变量 



    Private F As Int32

    ''' <summary>
    ''' These four totals are signed 32-bit values, so they can hold negative readings.
    ''' </summary>
    Private P_ALL As Int32
    Private Q_ALL As Int32
    Private S_ALL As Int32
    Private PF_ALL As Int32

    ''' <summary>
    ''' These counters are unsigned 64-bit values. With Visual Basic's default overflow checking, an
    ''' operation that would take one below zero throws an OverflowException instead of wrapping.
    ''' </summary>
    Private FKWH As UInt64
    Private NKWH As UInt64

    Private FKVAH As UInt64
    Private NKVAH As UInt64

    Private ia_value As Int32
    Private ib_value As Int32
    Private ic_value As Int32

    Private max_ia_value As Int32
    Private min_ia_value As Int32
    Private avg_ia_value As Int32
    ''' <summary>
    ''' Each running total is 64-bit while its samples are 32-bit, so sums of many samples fit. For
    ''' example, two samples of 1,500,000,000 add to 3,000,000,000. That exceeds Int32's maximum of
    ''' 2,147,483,647 but fits easily in Int64.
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


    ''' <summary>
    ''' Both counts are signed 32-bit, which caps each at 2,147,483,647.
    ''' </summary>
    Private calt_count As Int32
    Private calt_all_count As Int32

    Private send_data_count As Int32
    Private receive_data_count As Int32

    ''' <summary>
    ''' Like the state flags above, these error and range markers are Bytes, not Booleans.
    ''' </summary>
    Private flay_receive_error As Byte   '通讯接收异常
    Private flay_receive_arer As Byte      '是否进入更正范围

End Class
