' Declares the controls and per-instance state of a partial Windows Forms window; no method is
' defined here, so each field holds its default value (zero for numbers, Nothing for controls)
' until other members of the class assign it. The controls repeat one pattern: a group box holding
' average, minimum and maximum text boxes, each beside a label, plus buttons and channel entry
' boxes. The private fields keep, for each of Ia, Ib, Ic, Va, Vb, Vc, Pa, Pb, Pc, Qa, Qb, Qc, P,
' Q, S, PF and F, a maximum, minimum, average and Long running total, alongside counters and Byte
' flags for send and receive bookkeeping.
Imports System.Threading             '新加入，定时器时使用
Imports System.Threading.Thread

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any method of this class with a matching Handles clause receive this
    ''' control's events, and assigning a new instance to the field moves those handlers to it
    ''' automatically; Friend also makes the control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents TextBox_minvi4 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxvi4 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each group box from here on follows one shape: an average, a minimum and a maximum text box,
    ''' each declared next to its own label, so a group added for another channel keeps the same
    ''' three-pair layout.
    ''' </summary>
    Friend WithEvents GroupBox_VI13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgvi13 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minvi13 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxvi13 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_VI3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgvi3 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minvi3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxvi3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button_clr_zero As System.Windows.Forms.Button
    Friend WithEvents GroupBox_VI2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Generically numbered controls such as GroupBox5 with TextBox7 to TextBox9 repeat the same
    ''' text-box-and-label triple as the named average, minimum and maximum boxes.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_avgvi2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minvi2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxvi2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_VI1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgvi1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minvi1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxvi1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox_VI24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so TextBox_AVGVI24 and a reference spelled
    ''' TextBox_avgvi24 name the same field, and a new control whose name differs from an existing
    ''' one only in case would clash with it.
    ''' </summary>
    Friend WithEvents TextBox_AVGVI24 As System.Windows.Forms.TextBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MINVI24 As System.Windows.Forms.TextBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MAXVI24 As System.Windows.Forms.TextBox
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_VI23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents TextBox_AVGVI23 As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MINVI23 As System.Windows.Forms.TextBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MAXVI23 As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_VI22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Single text boxes and labels for individual vi entries; TextBox_Vi7 and TextBox_VI2 differ
    ''' in capitals only by spelling, not by meaning, since case is ignored in names.
    ''' </summary>
    Friend WithEvents TextBox_vi17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vi12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_VI2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vi7 As System.Windows.Forms.TextBox
    Friend WithEvents Label_vi12 As System.Windows.Forms.Label
    Friend WithEvents Label_vi2 As System.Windows.Forms.Label
    Friend WithEvents Label_vi7 As System.Windows.Forms.Label
    Friend WithEvents Label_vi26 As System.Windows.Forms.Label
    Friend WithEvents Label_vi21 As System.Windows.Forms.Label
    Friend WithEvents Label_vi16 As System.Windows.Forms.Label
    Friend WithEvents Label_vi11 As System.Windows.Forms.Label
    Friend WithEvents Label_vi1 As System.Windows.Forms.Label
    Friend WithEvents Label_vi6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The current and voltage channel boxes pair with Button_set_channal; as plain text boxes they
    ''' accept any text, including empty or non-numeric input, so any number read from them needs
    ''' parsing that copes with that.
    ''' </summary>
    Friend WithEvents TextBox_i_channl As System.Windows.Forms.TextBox
    Friend WithEvents Label_i_channl As System.Windows.Forms.Label
    Friend WithEvents TextBox_v_channl As System.Windows.Forms.TextBox
    Friend WithEvents Label_v_channl As System.Windows.Forms.Label
    Friend WithEvents Button_set_channal As System.Windows.Forms.Button
    Friend WithEvents Button_CUT_ZERO As System.Windows.Forms.Button
    Friend WithEvents Button_range_v_zero As System.Windows.Forms.Button
    Friend WithEvents Button_range_i_zero As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox_fbl is declared alongside Button_fbl and Label103 as one entry-and-action pair.
    ''' </summary>
    Friend WithEvents TextBox_fbl As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Button_fbl As System.Windows.Forms.Button

    ''' <summary>
    ''' These flags are Byte, not Boolean, so each can hold any state from 0 to 255; with default
    ''' overflow checking, assigning 256 or a negative value raises an OverflowException.
    ''' </summary>
    Private flay_receive_static As Byte                          '定义刷新接收的状态
    Private flay_display_static As Byte                          '定义显示数据的方式（16进制，字符）
    Private hand_i_over As Byte                                  '用于标志是否已经手工调整电流通道
    ''' <summary>
    ''' Both intervals start at zero, so any wait or timer built from them before they are assigned
    ''' runs with no delay at all.
    ''' </summary>
    Private autosend_time As Integer                             '手动读取表值的时间间隔
    Private send_delay_time As Integer                           '发生命令延时时间
    ''' <summary>
    ''' Being Integer, these readings hold whole numbers only; a fractional value converted into
    ''' them is rounded to even, so CInt(2.5) stores 2 and CInt(3.5) stores 4.
    ''' </summary>
    Private F As Integer                                         '测试装置频率
    Private P_ALL As Integer                                     '测试装置总有功功率
    Private Q_ALL As Integer                                     '测试装置总无功功率
    Private S_ALL As Integer                                     '测试装置总视在功率
    Private PF_ALL As Integer                                    '测试装置的功率因数
    ''' <summary>
    ''' The energy totals are ULong, ranging from 0 to 18,446,744,073,709,551,615; even the
    ''' N-prefixed totals are unsigned, so direction is carried by which field is used, and
    ''' assigning a negative value raises an OverflowException under default checking.
    ''' </summary>
    Private FKWH As ULong                                        '测试装置正向总有功电能
    Private NKWH As ULong                                        '测试装置负向总有功电能
    Private FKVAH As ULong                                       '测试装置正向视在电能
    Private NKVAH As ULong                                       '测试装置负向视在电能
    Private ia_value As Integer                                  'Ia电流值
    Private ib_value As Integer                                  'Ib电流值
    Private ic_value As Integer                                  'Ic电流值
    ''' <summary>
    ''' Each quantity from here to F uses the same four fields; because all start at zero, a minimum
    ''' compared only against positive samples stays 0 forever (Math.Min(0, 230) is 0), so a minimum
    ''' needs seeding from the first sample or a large value before comparing.
    ''' </summary>
    Private max_ia_value As Integer                              '用于保存Ia的最大值
    Private min_ia_value As Integer                              '用于保存Ia的最小值
    Private avg_ia_value As Integer                              '用于保存Ia的平均值
    ''' <summary>
    ''' The running total is Long so that summing many Integer samples does not overflow: 1,000
    ''' samples of 2,147,483,647 sum to about 2.1e12, far beyond Integer but well within Long's
    ''' 9,223,372,036,854,775,807.
    ''' </summary>
    Private all_ia_value As Long                                 '用于计算Ia的平均值
    Private max_ib_value As Integer                              '用于保存Ib的最大值
    Private min_ib_value As Integer                              '用于保存Ib的最小值
    Private avg_ib_value As Integer                              '用于保存Ib的平均值
    Private all_ib_value As Long                                 '用于计算Ib的平均值
    Private max_ic_value As Integer                              '用于保存Ic的最大值
    Private min_ic_value As Integer                              '用于保存Ic的最小值
    Private avg_ic_value As Integer                              '用于保存Ic的平均值
    Private all_ic_value As Long                                 '用于计算Ic的平均值
    Private max_va_value As Integer                              '用于保存Va的最大值
    Private min_va_value As Integer                              '用于保存Va的最小值
    Private avg_va_value As Integer                              '用于保存Va的平均值
    Private all_va_value As Long                                 '用于计算Va的平均值
    Private max_vb_value As Integer                              '用于保存Vb的最大值
    Private min_vb_value As Integer                              '用于保存Vb的最小值
    Private avg_vb_value As Integer                              '用于保存Vb的平均值
    Private all_vb_value As Long                                 '用于计算Vb的平均值
    Private max_vc_value As Integer                              '用于保存Vc的最大值
    Private min_vc_value As Integer                              '用于保存Vc的最小值
    Private avg_vc_value As Integer                              '用于保存Vc的平均值
    Private all_vc_value As Long                                 '用于计算Vc的平均值
    Private max_pa_value As Integer                              '用于保存Pa的最大值
    Private min_pa_value As Integer                              '用于保存Pa的最小值
    Private avg_pa_value As Integer                              '用于保存Pa的平均值
    Private all_pa_value As Long                                 '用于计算Pa的平均值
    Private max_pb_value As Integer                              '用于保存Pb的最大值
    Private min_pb_value As Integer                              '用于保存Pb的最小值
    Private avg_pb_value As Integer                              '用于保存Pb的平均值
    Private all_pb_value As Long                                 '用于计算Pb的平均值
    Private max_pc_value As Integer                              '用于保存Pc的最大值
    Private min_pc_value As Integer                              '用于保存Pc的最小值
    Private avg_pc_value As Integer                              '用于保存Pc的平均值
    Private all_pc_value As Long                                 '用于计算Pc的平均值
    Private max_qa_value As Integer                              '用于保存Qa的最大值
    Private min_qa_value As Integer                              '用于保存Qa的最小值
    Private avg_qa_value As Integer                              '用于保存Qa的平均值
    Private all_qa_value As Long                                 '用于计算Qa的平均值
    Private max_qb_value As Integer                              '用于保存Qb的最大值
    Private min_qb_value As Integer                              '用于保存Qb的最小值
    Private avg_qb_value As Integer                              '用于保存Qb的平均值
    Private all_qb_value As Long                                 '用于计算Qb的平均值
    Private max_qc_value As Integer                              '用于保存Qc的最大值
    Private min_qc_value As Integer                              '用于保存Qc的最小值
    Private avg_qc_value As Integer                              '用于保存Qc的平均值
    Private all_qc_value As Long                                 '用于计算Qc的平均值
    ''' <summary>
    ''' P, Q and S repeat the per-phase pattern for the totals held in P_ALL, Q_ALL and S_ALL, with
    ''' the same Integer extremes and Long sum.
    ''' </summary>
    Private max_p_value As Integer                               '用于保存P的最大值
    Private min_p_value As Integer                               '用于保存P的最小值
    Private avg_p_value As Integer                               '用于保存P的平均值
    Private all_p_value As Long                                  '用于计算P的平均值
    Private max_q_value As Integer                               '用于保存Q的最大值
    Private min_q_value As Integer                               '用于保存Q的最小值
    Private avg_q_value As Integer                               '用于保存Q的平均值
    Private all_q_value As Long                                  '用于计算Q的平均值
    Private max_s_value As Integer                               '用于保存S的最大值
    Private min_s_value As Integer                               '用于保存S的最小值
    Private avg_s_value As Integer                               '用于保存S的平均值
    Private all_s_value As Long                                  '用于计算S的平均值
    ''' <summary>
    ''' PF is kept in Integer like the other quantities, so a factor with a fractional part can only
    ''' be held here in scaled whole units.
    ''' </summary>
    Private max_pf_value As Integer                              '用于保存PF的最大值
    Private min_pf_value As Integer                              '用于保存PF的最小值
    Private avg_pf_value As Integer                              '用于保存PF的平均值
    Private all_pf_value As Long                                 '用于计算PF的平均值
    ''' <summary>
    ''' F is the last quantity with the four-field pattern; its average is Integer too, so an
    ''' integer division of the total discards the remainder, for example 1001 \ 20 gives 50.
    ''' </summary>
    Private max_f_value As Integer                               '用于保存F的最大值
    Private min_f_value As Integer                               '用于保存F的最小值
    Private avg_f_value As Integer                               '用于保存F的平均值
    Private all_f_value As Long                                  '用于计算F的平均值
    ''' <summary>
    ''' The threshold and the running count both start at zero, so a test such as running count
    ''' &gt;= threshold is already true before either has been set.
    ''' </summary>
    Private calt_count As Integer                                '当连续多少次的校准不成功时提示不合格
    Private calt_all_count As Integer                            '连续多少次的校准不成功
    ''' <summary>
    ''' These byte counters are Integer, topping out at 2,147,483,647; with default overflow
    ''' checking, adding past that raises an OverflowException rather than wrapping to a negative
    ''' number.
    ''' </summary>
    Private send_data_count As Integer                           '用于累计发送数据长度
    Private receive_data_count As Integer                        '用于累计接收数据长度
    ''' <summary>
    ''' Like the other flags these are Byte values starting at 0, so "not set" is 0 until assigned,
    ''' and any nonzero value up to 255 is distinct from it.
    ''' </summary>
    Private flay_receive_error As Byte                           '用于设置是否接收的数据出错（1）
    Private flay_receive_arer As Byte                            '用于设置接收数据中是否包含0xae0xea的标识

End Class
