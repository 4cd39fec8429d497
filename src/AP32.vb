<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AP32
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码"

    ''' <summary>
    ''' Components added to this container are disposed when the container itself is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so Visual Basic backs it with a property.
    ''' Assigning a different control to the field moves any Handles-clause event handlers from the
    ''' old control to the new one. Friend lets other code in the same assembly reach these controls
    ''' directly, not only code inside the form.
    ''' </summary>
    Friend WithEvents Button_receive_box As System.Windows.Forms.Button
    Friend WithEvents Button_clr_count As System.Windows.Forms.Button
    Friend WithEvents TextBox_error_count As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox_receive_count As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox_send_count As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button_save_receive As System.Windows.Forms.Button
    Friend WithEvents Button_display_receive As System.Windows.Forms.Button
    ''' <summary>
    ''' A GroupBox is a container. Any control placed in its Controls collection moves, hides and is
    ''' disabled along with it.
    ''' </summary>
    Friend WithEvents GroupBox_A As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_B As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds its contents only as a String in Text. Any number shown in or read from
    ''' these boxes must be converted to or from the Integer and UInt64 fields below.
    ''' </summary>
    Friend WithEvents TextBox_PFB As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SB As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox_QB As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox_IB As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PFA As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SA As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_QA As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PA As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_ALL As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKWH As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox_F As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PF As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_FKWH As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox_S As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Q As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox_P As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_C As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PFC As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SC As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox_QC As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PC As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox_VC As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox_IC As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox_NKVAH As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FKVAH As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox_irange As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RadioButtons that share the same parent container with AutoCheck left at its default act as
    ''' one group. Checking one unchecks the others in that same parent, but not those in a
    ''' different container.
    ''' </summary>
    Friend WithEvents RadioButton_VC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_VB As System.Windows.Forms.RadioButton
    Friend WithEvents Button_phase As System.Windows.Forms.Button
    Friend WithEvents RadioButton_VA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PHA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PHC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PHB As System.Windows.Forms.RadioButton
    Friend WithEvents Button_energy As System.Windows.Forms.Button
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_PA As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgpa As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minpa As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxpa As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_F As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These fields keep the names they were given, and the names say nothing about the box they
    ''' belong to. Only the GroupBox that contains each control at run time decides where it
    ''' appears.
    ''' </summary>
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox_avgf As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minf As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxf As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_PF As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgpf As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minpf As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxpf As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_S As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgs As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mins As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxs As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Q As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox_avgq As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minq As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxq As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_P As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_avgp As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox_minp As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox_maxp As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label

#End Region

    ''' <summary>
    ''' When the form is created, every numeric field below starts at 0 and every array starts as
    ''' Nothing.
    ''' </summary>
    Private flay_receive_static As Byte
    ''' <summary>
    ''' A Byte ranges from 0 to 255. With Visual Basic's default integer overflow checking, adding 1
    ''' to 255 throws OverflowException instead of wrapping to 0.
    ''' </summary>
    Private flay_display_static As Byte

    Private hand_i_over As Byte

    ''' <summary>
    ''' These are signed Integers, so unlike the UInt64 fields below they can also hold negative
    ''' values.
    ''' </summary>
    Private autosend_time As Integer
    Private send_delay_time As Integer

    ''' <summary>
    ''' A negative value in one of these signed Integers cannot move into the UInt64 fields
    ''' unchanged. Converting -1 to UInt64 throws OverflowException under default checking rather
    ''' than producing a huge positive number.
    ''' </summary>
    Private F As Integer
    Private P_ALL As Integer
    Private Q_ALL As Integer
    Private S_ALL As Integer
    Private PF_ALL As Integer
    ''' <summary>
    ''' UInt64 holds only values from 0 to 18,446,744,073,709,551,615 and cannot store a negative
    ''' value.
    ''' </summary>
    Private FKWH As UInt64
    ''' <summary>
    ''' All four fields share the UInt64 range. A subtraction whose result would fall below 0, such
    ''' as 5 - 7, throws OverflowException under default checking instead of wrapping around.
    ''' </summary>
    Private NKWH As UInt64
    Private FKVAH As UInt64
    Private NKVAH As UInt64

    ''' <summary>
    ''' Each of these Integers is followed by its own group of max, min, avg and all fields,
    ''' declared in the same order each time.
    ''' </summary>
    Private ia_value As Integer
    Private ib_value As Integer
    Private ic_value As Integer

    Private max_ia_value As Integer
    ''' <summary>
    ''' Every field here starts at 0, not at Integer.MaxValue. Any code that keeps a running minimum
    ''' by comparison sees 0 as the first minimum.
    ''' </summary>
    Private min_ia_value As Integer
    ''' <summary>
    ''' Each avg field is an Integer, so a mean with a fraction cannot be stored exactly. For 2,201
    ''' / 10, integer division with \ gives 220. Converting 220.1 from Double rounds to the nearest
    ''' whole number, and exact halves go to the even neighbour, so 220.5 becomes 220 and 221.5
    ''' becomes 222.
    ''' </summary>
    Private avg_ia_value As Integer
    ''' <summary>
    ''' Each all field is a Long, twice the width of the Integer max, min and avg fields beside it.
    ''' A Long can hold the sum of up to 4,294,967,298 values of Integer.MaxValue (2,147,483,647)
    ''' before it overflows, while an Integer total would overflow on the second such value. A mean
    ''' taken from such a total never exceeds the largest sample, so it always fits back into an
    ''' Integer; for example, 2,200,000 / 10 = 220,000.
    ''' </summary>
    Private all_ia_value As Long

    ''' <summary>
    ''' The B group repeats the A pattern exactly: three Integers and one Long total, with nothing
    ''' shared between the groups.
    ''' </summary>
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

    ''' <summary>
    ''' Signed values change how \ rounds. Integer division truncates toward zero, so a total of -7
    ''' over 2 samples gives -7 \ 2 = -3. Converting -3.5 from Double rounds halves to the even
    ''' neighbour and gives -4, so the two ways of taking a mean can differ by one for negative
    ''' totals.
    ''' </summary>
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

    ''' <summary>
    ''' This group repeats the same four-field pattern for a total without a phase letter. A Long
    ''' total of negative samples can reach Long.MinValue just as a positive one can reach
    ''' Long.MaxValue.
    ''' </summary>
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

    ''' <summary>
    ''' An Integer cannot keep a fraction, so any value stored here has been scaled to a whole
    ''' number or has lost its fractional part. For example, 0.95 assigned through CInt becomes 1.
    ''' </summary>
    Private max_pf_value As Integer
    Private min_pf_value As Integer
    Private avg_pf_value As Integer
    Private all_pf_value As Long

    ''' <summary>
    ''' This group follows the same max, min, avg and all layout as the groups above it.
    ''' </summary>
    Private max_f_value As Integer
    Private min_f_value As Integer
    Private avg_f_value As Integer
    Private all_f_value As Long

    ''' <summary>
    ''' Both counters start at 0. Integer division with \ by a count still at 0 throws
    ''' DivideByZeroException. Dividing a Long or Double with / by 0 instead gives Infinity or NaN,
    ''' for example 0 / 0 = NaN.
    ''' </summary>
    Private calt_count As Integer
    Private calt_all_count As Integer

    ''' <summary>
    ''' These Integer counters can reach at most 2,147,483,647.
    ''' </summary>
    Private send_data_count As Integer
    ''' <summary>
    ''' At 2,147,483,647, adding 1 throws OverflowException under Visual Basic's default checking
    ''' rather than turning the counter negative.
    ''' </summary>
    Private receive_data_count As Integer

    ''' <summary>
    ''' Both are Bytes starting at 0. When a Byte is tested directly in an If, Visual Basic treats 0
    ''' as False and any value from 1 to 255 as True.
    ''' </summary>
    Private flay_receive_error As Byte
    ''' <summary>
    ''' This field has the same type and starting value as the one before it and can hold any value
    ''' from 0 to 255, not only 0 and 1.
    ''' </summary>
    Private flay_receive_arer As Byte

End Class
