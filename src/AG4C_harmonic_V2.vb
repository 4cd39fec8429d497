<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1_err_check_fALSH As System.Windows.Forms.Label
    Friend WithEvents Label_err_check_fram As System.Windows.Forms.Label
    Friend WithEvents Label_err_init_addr_fALSH As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TextBox_V_ALARM As System.Windows.Forms.TextBox

    ''Globe varables
    ''' <summary>
    ''' Class-level Dim fields are Private, and like every numeric field in this file they start at
    ''' zero until code assigns them. The Byte flags hold 0 through 255, and assigning a value
    ''' outside that range raises OverflowException.
    ''' </summary>
    Dim flay_receive_static As Byte
    Dim flay_display_static As Byte
    Dim hand_i_over As Byte

    Dim autosend_time As Integer
    Dim send_delay_time As Integer

    Dim F As Integer

    Dim F2 As Integer
    'UART HARMONIC RELEATED VARIABLES
    Dim P_ALL As Integer                    '总有功功率
    Dim Q_ALL As Integer                    '总无功功率
    Dim S_ALL As Integer                    '总视在功率
    Dim PF_ALL As Integer                   '总功率因数

    ''' <summary>
    ''' The energy counters are ULong, so they can never go below zero. Subtracting a larger value
    ''' from a smaller one raises OverflowException while integer overflow checking is on, which is
    ''' the Visual Basic default.
    ''' </summary>
    Dim FKWH As ULong                       '总正向有功电能（脉冲）
    Dim NKWH As ULong                       '总反向有功电能（脉冲）
    Dim FKVAH As ULong                      '总正向无功电能（脉冲）
    Dim NKVAH As ULong                      '总反向无功电能（脉冲）


    Dim UAFKWH As ULong                     'A正向有功电能（脉冲）
    Dim UANKWH As ULong                     'A反向有功电能（脉冲）
    Dim UBFKWH As ULong                     'B正向有功电能（脉冲）
    Dim UBNKWH As ULong                     'B反向有功电能（脉冲）
    Dim UCFKWH As ULong                     'C正向有功电能（脉冲）
    Dim UCNKWH As ULong                     'C反向有功电能（脉冲）


    Dim UA2FKWH As ULong                    'A正向无功电能（脉冲）
    Dim UA2NKWH As ULong                    'A反向无功电能（脉冲）
    Dim UB2FKWH As ULong                    'B正向无功电能（脉冲）
    Dim UB2NKWH As ULong                    'B反向无功电能（脉冲）
    Dim UC2FKWH As ULong                    'C正向无功电能（脉冲）
    Dim UC2NKWH As ULong                    'C反向无功电能（脉冲）

    Dim ia_value As Integer                 '电流 I
    Dim ib_value As Integer
    Dim ic_value As Integer
    Dim max_ia_value As Integer             '最大电流 max I
    Dim min_ia_value As Integer             '最小电流 min I
    ''' <summary>
    ''' The average is held as an Integer, so any fraction is lost when a computed value is stored
    ''' here. A sum of 10 over 4 samples gives 2.5, which ends up as 2 whether it comes from integer
    ''' division or from rounding on assignment.
    ''' </summary>
    Dim avg_ia_value As Integer             '平均电流 avg I
    ''' <summary>
    ''' Running sums are Long while max, min and average stay Integer, so adding up many Integer
    ''' samples does not overflow. For example, 100,000 samples of 30,000 total 3,000,000,000, which
    ''' is past Integer.MaxValue of 2,147,483,647 but well inside Long. Keep every all_*_value field
    ''' Long as long as the sample count can grow.
    ''' </summary>
    Dim all_ia_value As Long                '总电流 all I
    Dim max_ib_value As Integer
    Dim min_ib_value As Integer
    Dim avg_ib_value As Integer
    Dim all_ib_value As Long
    Dim max_ic_value As Integer
    Dim min_ic_value As Integer
    Dim avg_ic_value As Integer
    Dim all_ic_value As Long

    Dim max_va_value As Integer             '电压 U max_U min_U avg_U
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

    Dim max_pa_value As Integer             '有功功率 'P max_P min_P avg_P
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

    Dim max_qa_value As Integer             '无功功率 'Q max_Q min_Q avg_Q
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

    Dim max_q_value As Integer             '无功功率 'Q max_Q min_Q avg_Q
    Dim min_q_value As Integer
    Dim avg_q_value As Integer
    Dim all_q_value As Long

    Dim max_s_value As Integer             '视在功率 'S max_S min_S avg_S
    Dim min_s_value As Integer
    Dim avg_s_value As Integer
    Dim all_s_value As Long

    Dim max_pf_value As Integer             '功率因素 'PF max_PF min_PF avg_PF
    Dim min_pf_value As Integer
    Dim avg_pf_value As Integer
    Dim all_pf_value As Long

    Dim max_f_value As Integer             '频率 'F max_F min_F avg_F
    Dim min_f_value As Integer
    Dim avg_f_value As Integer
    Dim all_f_value As Long


    '总谐波含量
    '偶次谐波含量
    '有功功率、无功功率

    Dim calt_count As Integer
    Dim calt_all_count As Integer
    ''' <summary>
    ''' These counters are Integer. With overflow checking on, incrementing past 2,147,483,647
    ''' raises OverflowException instead of wrapping. At 10 increments a second that limit is
    ''' reached after about 6.8 years of continuous running.
    ''' </summary>
    Dim send_data_count As Integer
    Dim receive_data_count As Integer
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte            '收发数据采用交叉操作 flay_receive_arer  0接收 1发送
    Dim flay_err As Integer
    Dim flay_err_init_addr_fram As Byte
    Dim flay_err_init_addr_flash As Byte
    Dim flay_err_check_fram As Byte
    Dim flay_err_check_flash As Byte
    Dim flay_err_rn7302_1 As Byte
    Dim flay_err_rn7302_2 As Byte
    Dim flay_err_pt100_1 As Byte
    Dim flay_err_pt100_2 As Byte
    Dim V_ALARM As Integer
End Class
