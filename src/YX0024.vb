' Declares part of a Windows Forms window: the designer-created controls and the per-form state
' for electrical readings. That state covers three-element arrays for current, voltage, power and
' power factor, plus totals, frequency and energy counters, with max/min/average/running-sum
' fields for each quantity. The constructor builds the controls, and Dispose releases the
' component container before the base form is disposed.
Imports System
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Threading
Imports System.Math
Imports Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class YX0024        '电路氙灯板
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '系统定时器 

    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods declared with a Handles clause receive this control's events.
    ''' Assigning a different control to the field moves those handlers over to it.
    ''' </summary>
    Friend WithEvents Label_bit19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label_bit20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label_bit21 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label_bit22 As System.Windows.Forms.Label
    Friend WithEvents Label_bi As System.Windows.Forms.Label
    Friend WithEvents Label_bit23 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox_irange As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_display As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_dt As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_jt As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button_init As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_sendtime As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_sendtime As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the other text fields, this one is a RichTextBox rather than a TextBox.
    ''' </summary>
    Friend WithEvents TextBoxRecieve As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_hand_cal As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_vrange As System.Windows.Forms.TextBox

    Dim flay_receive_static As Byte              '接收状态寄存器 1：可接收
    ''' <summary>
    ''' Byte fields start at 0, so at construction neither the receive nor the display state is set
    ''' until code assigns one of the listed values.
    ''' </summary>
    Dim flay_display_static As Byte              '显示状态寄存器 1：可显示 2:可校准 3:可清除
    Dim hand_i_over As Byte
    Dim autosend_time As Integer
    Dim send_delay_time As Integer

    ''' <summary>
    ''' A VB array bound is the upper index, so (2) gives three elements, indexes 0 to 2. Each array
    ''' below has the same shape.
    ''' </summary>
    Private I_array(2) As Integer         '电流数组
    Private V_array(2) As Integer         '电压数组
    Private P_array(2) As Integer         '有功功率数组
    Private Q_array(2) As Integer         '无功功率数组
    Private S_array(2) As Integer         '视在功率数组
    Private PF_array(2) As Integer        '功率因素数组
    Private F As Integer    '频率

    Private P_ALL As Integer       '总有功功率
    Private Q_ALL As Integer       '总无功功率
    Private S_ALL As Integer       '总视在功率
    Private PF_ALL As Integer      '总功率因素

    ''' <summary>
    ''' Unsigned 64-bit counters cannot hold negative values and start at 0.
    ''' </summary>
    Private FKWH As ULong
    Private NKWH As ULong

    Private FKVAH As ULong
    Private NKVAH As ULong

    Private TEMP As Integer
    Private INPUT_TYPE As Integer
    Private INPUT_RANGE As Integer
    Private ia_value As Integer
    Private ib_value As Integer
    Private ic_value As Integer

    Private max_ia_value As Integer
    Private min_ia_value As Integer
    Private avg_ia_value As Integer
    ''' <summary>
    ''' The running total is Long while the samples are Integer, so sums of many samples stay in
    ''' range. For example, three samples of 1,000,000,000 sum to 3,000,000,000, which exceeds
    ''' Integer.MaxValue (2,147,483,647) but fits in a Long.
    ''' </summary>
    Private all_ia_value As Long

    Private max_ib_value As Integer
    Private min_ib_value As Integer
    Private avg_ib_value As Integer
    Private all_ib_value As Long

    Private max_ic_value As Integer
    Private min_ic_value As Integer
    Private avg_ic_value As Integer
    Private all_ic_value As Long

    Private max_va_value As Integer
    Private min_va_value As Integer
    Private avg_va_value As Integer
    Private all_va_value As Long

    Private max_vb_value As Integer
    Private min_vb_value As Integer
    Private avg_vb_value As Integer
    Private all_vb_value As Long

    Private max_vc_value As Integer
    Private min_vc_value As Integer
    Private avg_vc_value As Integer
    Private all_vc_value As Long

    Private max_pa_value As Integer
    Private min_pa_value As Integer
    Private avg_pa_value As Integer
    Private all_pa_value As Long

    Private max_pb_value As Integer
    Private min_pb_value As Integer
    Private avg_pb_value As Integer
    Private all_pb_value As Long

    Private max_pc_value As Integer
    Private min_pc_value As Integer
    Private avg_pc_value As Integer
    Private all_pc_value As Long

    Private max_qa_value As Integer
    Private min_qa_value As Integer
    Private avg_qa_value As Integer
    Private all_qa_value As Long

    Private max_qb_value As Integer
    Private min_qb_value As Integer
    Private avg_qb_value As Integer
    Private all_qb_value As Long

    Private max_qc_value As Integer
    Private min_qc_value As Integer
    Private avg_qc_value As Integer
    Private all_qc_value As Long

    Private max_p_value As Integer
    Private min_p_value As Integer
    Private avg_p_value As Integer
    Private all_p_value As Long

    Private max_q_value As Integer
    Private min_q_value As Integer
    Private avg_q_value As Integer
    Private all_q_value As Long

    Private max_s_value As Integer
    Private min_s_value As Integer
    Private avg_s_value As Integer
    Private all_s_value As Long

    Private max_pf_value As Integer
    Private min_pf_value As Integer
    Private avg_pf_value As Integer
    Private all_pf_value As Long

    Private max_f_value As Integer
    Private min_f_value As Integer
    Private avg_f_value As Integer
    Private all_f_value As Long


    Private calt_count As Integer
    Private calt_all_count As Integer


    Private send_data_count As Integer             '发数据计数
    Private receive_data_count As Integer          '收数据计数

    Private flay_receive_error As Byte
    Private flay_receive_arer As Byte

    Private flay_read_pwm As Byte


    '************************************************************************************
    Private io_input_value As Integer
    Private OUTPUT_VALUE As Integer
    Private INPUT_JX As Integer
    Private OUTPUT_JX As Integer

    '**************************控制写入数据************************************

    Private IO_INPUT_LEVER(32) As Integer           '用于整合DLL发过来的信息 
    ''' <summary>
    ''' A bound of 32 gives 33 elements, 0 to 32, so channel numbers 1 to 32 can be used directly as
    ''' indexes.
    ''' </summary>
    Private IO_INPUT_RELAY(32) As Integer           'I01-28          I29-32(用于整合DLL发过来的信息)  

    ''' <summary>
    ''' The delegate is built by a field initializer, which runs before the constructor body and so
    ''' before InitializeComponent. It points at RecieveRefreshMethod, whose signature must match
    ''' RecieveRefreshMethodDelegate.
    ''' </summary>
    Private RecieveRefresh As New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)   '更新接收的数据在 ‘textbox_receive’ 上'

    ''' <summary>
    ''' InitializeComponent creates and places every control. The WithEvents fields above are
    ''' Nothing until it has run, so no control may be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that MyBase.Dispose runs even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose (disposing = True), and
            ' only when the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its own handle and child controls here. It runs last so the
            ' form's components are released first.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
