Imports System
Imports System.Threading
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ZP08
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Label115 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents means any method with a Handles clause on one of these controls is attached when
    ''' the field is assigned and detached when it is reassigned.
    ''' </summary>
    Friend WithEvents TextBox_I3 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox_I2 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox_I1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    ''' <summary>
    ''' The NKWH boxes are declared from 8 down to 1, each right after its label, but the label
    ''' numbers (134, 137 to 140, 142 to 144) skip values, so box n cannot be found from its label
    ''' number by arithmetic.
    ''' </summary>
    Friend WithEvents TextBox_NKWH8 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH7 As System.Windows.Forms.TextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH6 As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH5 As System.Windows.Forms.TextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH4 As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH3 As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH2 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI8 As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI7 As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI6 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI5 As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI4 As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI3 As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI2 As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DI1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV8 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV7 As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV6 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV5 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV4 As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV3 As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV2 As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DV1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Byte flags hold 0 to 255, and like every field here they start at 0, since Dim without an
    ''' initializer gives the type's default.
    ''' </summary>
    Dim flay_receive_static As Byte
    Dim flay_display_static As Byte
    Dim hand_i_over As Byte
    ''' <summary>
    ''' Two Integer timing values, both 0 until assigned; these declarations do not fix their units.
    ''' </summary>
    Dim autosend_time As Integer
    Dim send_delay_time As Integer

    ''' <summary>
    ''' P_ALL, Q_ALL, S_ALL and PF_ALL are signed 32-bit, so they can carry negative values, unlike
    ''' the ULong pair below.
    ''' </summary>
    Dim P_ALL As Integer
    Dim Q_ALL As Integer
    Dim S_ALL As Integer
    Dim PF_ALL As Integer

    ''' <summary>
    ''' ULong is unsigned 64-bit, ranging from 0 to 18,446,744,073,709,551,615. With VB's default
    ''' overflow checking, a result below 0 throws OverflowException instead of wrapping.
    ''' </summary>
    Dim FKVAH As ULong
    Dim NKVAH As ULong

    Dim ia_value As Integer
    Dim ib_value As Integer
    Dim ic_value As Integer

    ''' <summary>
    ''' Each quantity from here on uses the same four fields: max, min and avg as Integer, and all_
    ''' as Long. Even if every sample were Integer.MaxValue (2,147,483,647), a Long total would hold
    ''' about 4.29 billion of them before overflowing.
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

    ''' <summary>
    ''' The f group completes the set of seventeen: ia, ib, ic, va, vb, vc, pa, pb, pc, qa, qb, qc,
    ''' p, q, s, pf and f.
    ''' </summary>
    Dim max_f_value As Integer
    Dim min_f_value As Integer
    Dim avg_f_value As Integer
    Dim all_f_value As Long

    ''' <summary>
    ''' Four signed 32-bit counters that start at 0. They reach 2,147,483,647, and one more
    ''' increment throws OverflowException under VB's default checked arithmetic.
    ''' </summary>
    Dim calt_count As Integer
    Dim calt_all_count As Integer
    Dim send_data_count As Integer
    Dim receive_data_count As Integer

    ''' <summary>
    ''' Two more Byte flags, with the same 0 to 255 range as the flags at the top of the state
    ''' block.
    ''' </summary>
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte

End Class
