' Windows Forms window class, marked by the DesignerGenerated attribute as code maintained by the
' Windows Forms designer, that holds its controls and its working state as fields. The labels,
' text boxes and buttons are declared Friend WithEvents, so handlers elsewhere in the class can
' attach to them with Handles clauses. The remaining fields are private numeric state: Byte flags,
' timing values, energy totals, and a maximum, minimum, average and running total for each
' measured quantity. Every numeric field starts at zero when the form is constructed, because
' Visual Basic initialises fields to their type's default.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls. WithEvents means assigning a
    ''' new control to one of these fields moves every Handles-bound handler to the new instance.
    ''' </summary>
    Friend WithEvents Label_vi27 As System.Windows.Forms.Label
    Friend WithEvents TextBox_vi27 As System.Windows.Forms.TextBox
    Friend WithEvents Label_vi22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_vi22 As System.Windows.Forms.TextBox
    Friend WithEvents Label_vi17 As System.Windows.Forms.Label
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
    ''' Like the fields above, these buttons raise Click only to handlers declared with Handles on
    ''' these fields or added with AddHandler.
    ''' </summary>
    Friend WithEvents Button_CUT_ZERO As System.Windows.Forms.Button
    Friend WithEvents Button_range_zero As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox_fbl As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Button_fbl As System.Windows.Forms.Button
    Friend WithEvents Button_range_i_zero As System.Windows.Forms.Button
    Friend WithEvents Button_range_v_zero As System.Windows.Forms.Button

    ''' <summary>
    ''' A class-level Dim is Private. A Byte holds 0 to 255, and under Visual Basic's default
    ''' overflow checking, arithmetic that goes past 255 raises OverflowException instead of
    ''' wrapping.
    ''' </summary>
    Dim flay_receive_static, flay_display_static As Byte
    Dim hand_i_over As Byte
    Dim autosend_time As Integer
    Dim send_delay_time As Integer
    Dim F As Integer
    Dim P_ALL As Integer
    Dim Q_ALL As Integer
    Dim S_ALL As Integer
    Dim PF_ALL As Integer
    ''' <summary>
    ''' UInt64 cannot hold a negative value, so a subtraction that would drop below zero raises
    ''' OverflowException under default checking.
    ''' </summary>
    Dim FKWH As System.UInt64
    Dim NKWH As System.UInt64
    Dim FKVAH As System.UInt64
    Dim NKVAH As System.UInt64
    Dim ia_value, ib_value, ic_value As Integer
    Dim max_ia_value As Integer
    Dim min_ia_value As Integer
    Dim avg_ia_value As Integer
    ''' <summary>
    ''' Each all_ field is a Long, while its max, min and avg siblings are Integer. Two Integer
    ''' values of 2,147,483,647 sum to 4,294,967,294, which overflows an Integer but fits easily in
    ''' a Long.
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
    ''' <summary>
    ''' These Integer counters also start at zero, so any count kept in them begins from the form's
    ''' construction.
    ''' </summary>
    Dim calt_count As Integer
    Dim calt_all_count As Integer
    Dim send_data_count As Integer
    Dim receive_data_count As Integer
    ''' <summary>
    ''' These Byte fields start at 0 until code assigns them.
    ''' </summary>
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte

End Class
