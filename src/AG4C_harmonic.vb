' Holds the state of a Windows Forms form as fields only: three label controls, a component
' container, unsigned 64-bit accumulators, a max/min/avg/total set for each named quantity, and
' Byte or Integer flags and counters. The class is Partial, so the compiler merges these fields
' with every other Partial declaration of AG4C_harmonic into a single form type.
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AG4C_harmonic
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods of this class handle these labels' events through Handles clauses,
    ''' and Friend makes the labels reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Label1_err_check_fALSH As System.Windows.Forms.Label
    Friend WithEvents Label_err_check_fram As System.Windows.Forms.Label
    Friend WithEvents Label_err_init_addr_fALSH As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim is Private, so these fields are visible only inside this form type, and
    ''' each numeric field holds zero until it is assigned.
    ''' </summary>
    Dim flay_receive_static As Byte
    Dim flay_display_static As Byte
    Dim hand_i_over As Byte
    Dim autosend_time As Integer
    Dim send_delay_time As Integer
    Dim F As Integer
    Dim F2 As Integer
    Dim P_ALL As Integer
    Dim Q_ALL As Integer
    Dim S_ALL As Integer
    Dim PF_ALL As Integer
    ''' <summary>
    ''' UInt64 cannot hold a negative value, so with Visual Basic's default overflow checking,
    ''' subtracting below zero raises an OverflowException instead of wrapping.
    ''' </summary>
    Dim FKWH As UInt64
    Dim NKWH As UInt64
    Dim FKVAH As UInt64
    Dim NKVAH As UInt64
    Dim UAFKWH As UInt64
    Dim UANKWH As UInt64
    Dim UBFKWH As UInt64
    Dim UBNKWH As UInt64
    Dim UCFKWH As UInt64
    Dim UCNKWH As UInt64
    Dim UA2FKWH As UInt64
    Dim UA2NKWH As UInt64
    Dim UB2FKWH As UInt64
    Dim UB2NKWH As UInt64
    Dim UC2FKWH As UInt64
    Dim UC2NKWH As UInt64

    Dim ia_value As Integer
    Dim ib_value As Integer
    Dim ic_value As Integer
    Dim max_ia_value As Integer
    Dim min_ia_value As Integer
    Dim avg_ia_value As Integer
    ''' <summary>
    ''' The all_ fields are Int64 while their max, min and avg partners are Integer, so a running
    ''' total of many Integer values still fits: three values of 1,000,000,000 sum to 3,000,000,000,
    ''' which is above Integer.MaxValue (2,147,483,647) but well within Int64.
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

    Dim max_f_value As Integer
    Dim min_f_value As Integer
    Dim avg_f_value As Integer
    Dim all_f_value As Int64

    Dim calt_count As Integer
    Dim calt_all_count As Integer
    Dim send_data_count As Integer
    Dim receive_data_count As Integer
    ''' <summary>
    ''' These status flags are Byte, except flay_err, which is Integer and so covers a wider range.
    ''' </summary>
    Dim flay_receive_error As Byte
    Dim flay_receive_arer As Byte
    Dim flay_err As Integer
    Dim flay_err_init_addr_fram As Byte
    Dim flay_err_init_addr_flash As Byte
    Dim flay_err_check_fram As Byte
    Dim flay_err_check_flash As Byte
    Dim flay_err_rn7302_1 As Byte
    Dim flay_err_rn7302_2 As Byte
    Dim flay_err_pt100_1 As Byte
    Dim flay_err_pt100_2 As Byte
End Class
