' Declares the controls and per-instance state of a Windows Forms form: labels, text boxes, radio
' buttons in group boxes, buttons, a check box and a tab control. It also declares byte flags,
' timing values, counters and, for each measured quantity, max, min, avg and all fields. As a
' designer-generated partial class, this part holds only declarations and no methods. No field has
' an initializer, so each one starts at zero when the form is created.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in this assembly. WithEvents lets
    ''' Handles clauses bind their events, and assigning a different control to one of these fields
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_VA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_IA As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_display As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_dt As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_jt As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_PA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PHA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PHC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_IA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_IC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_VC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_VA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_sendtime As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_sendtime As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_init As System.Windows.Forms.Button
    Friend WithEvents Button_hand_cal As System.Windows.Forms.Button
    Friend WithEvents Button_max As System.Windows.Forms.Button
    Friend WithEvents Button_zero As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    ''' <summary>
    ''' 标志位 是否启动接收 
    ''' false 不允许接收
    ''' true 允许接收
    ''' </summary>
    Dim flay_receive_static As Byte

    ''' <summary>
    ''' 标志位 是否可以显示接收数据
    ''' </summary>
    Dim flay_display_static As Byte

    ''' <summary>
    ''' 标志位 
    ''' 判断是否手动校准电流超量程
    ''' </summary>
    Dim hand_i_over As Byte


    ''' <summary>
    ''' 自动发送时间
    ''' </summary>
    Dim autosend_time As Integer


    ''' <summary>
    ''' 发送数据延时时间
    ''' </summary>
    Dim send_delay_time As Integer


    ''' <summary>
    ''' F and the four _ALL fields are 32-bit Integer, so each can hold values only up to about 2.1
    ''' billion in either direction.
    ''' </summary>
    Dim F As Integer
    Dim P_ALL, Q_ALL, S_ALL, PF_ALL As Integer
    ''' <summary>
    ''' These four are UInt64, so they cannot go negative. With Visual Basic's default checked
    ''' arithmetic, subtracting below zero raises OverflowException rather than wrapping.
    ''' </summary>
    Dim FKWH, NKWH, FKVAH, NKVAH As UInt64

    ''''''''''''''''''''''''''''''''''
    '''''''输出数据定义'''''''''''''''
    ''''''''''''''''''''''''''''''''''
    Dim ia_value As Integer
    ''' <summary>
    ''' ia, ib and ic each have one plain Integer value field, separate from the statistics groups
    ''' below.
    ''' </summary>
    Dim ib_value As Integer
    Dim ic_value As Integer

    ''' <summary>
    ''' Like every field here, max_ and min_ begin at zero, not at Integer.MinValue or
    ''' Integer.MaxValue.
    ''' </summary>
    Dim max_ia_value As Integer
    Dim min_ia_value As Integer
    Dim avg_ia_value As Integer
    ''' <summary>
    ''' The all_ fields are Int64 while their max, min and avg siblings are Integer, so a total of
    ''' many Integer values fits without overflow. For example, 10,000 values of 2,000,000,000 sum
    ''' to 2e13, far beyond Integer.MaxValue but well inside Int64.
    ''' </summary>
    Dim all_ia_value As Int64

    Dim max_ib_value As Integer
    Dim min_ib_value As Integer
    Dim avg_ib_value As Integer
    Dim all_ib_value As Int64

    Dim max_ic_value As Integer
    Dim min_ic_value As Integer
    Dim avg_ic_value As Integer
    Dim all_ic_value As Int64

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
    ''' The pa, pb, pc, qa, qb, qc, p, q, s, pf and f groups all repeat the same max, min, avg and
    ''' all layout. A type change in one group should be mirrored across the others to keep them
    ''' alike.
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
    ''' The f group closes the run with the same Integer max, min and avg fields and an Int64 all
    ''' field.
    ''' </summary>
    Dim max_f_value As Integer
    Dim min_f_value As Integer
    Dim avg_f_value As Integer
    Dim all_f_value As Int64

    '自动校准的次数
    Dim calt_count As Integer
    ''' <summary>
    ''' calt_all_count is a second Integer counter beside calt_count, and both start at zero.
    ''' </summary>
    Dim calt_all_count As Integer

    ''发送数据计数
    Dim send_data_count As Integer

    ''接收数据计数
    Dim receive_data_count As Integer

    ''接收错误
    Dim flay_receive_error As Byte

    ''接收特殊处理
    Dim flay_receive_arer As Byte

End Class
