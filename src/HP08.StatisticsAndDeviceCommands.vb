' Handles form events for two jobs: resetting running max/min/average statistics held in shared
' form fields, and sending fixed command frames to a device over SerialPort1. The statistics
' fields (max_*, min_*, avg_*, all_*, calt_count and the 24-entry *_vi_value arrays) are only
' reset here. Each max is seeded low and each min high, so a comparison against any real sample
' replaces both. Every device command is built the same way: an address byte from
' select_addr_value, then command bytes, then the 16-bit result of CRC16 over those bytes appended
' low byte first, and the whole frame is written in one call. Other handlers toggle and size the
' receive area, clear or save its text, and set harm_reg or flay_display_static from radio
' buttons.
Imports System.Net.Sockets
Imports System.Threading
Partial Public Class HP08
    Inherits System.Windows.Forms.Form
#Region "Events"

    ''' <summary>
    ''' Checks the sample count typed in TextBox_calt_count and locks the box while counting is
    ''' enabled, then resets the scalar statistics. Val reads only leading digits, so "25000" is
    ''' accepted. "5", or text with no number (Val gives 0), falls back to 10 and shows the range
    ''' message. Unchecking restores the default count of 100 and unlocks the box.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(sender As Object, e As EventArgs)
        Dim test1 As Integer
        If CheckBox_en_calt_count.Checked = True Then

            test1 = Val(TextBox_calt_count.Text)
            If (test1 > 9 And test1 < 30001) Then
                calt_all_count = test1
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")

            End If

            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True


            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' These are reset seeds. Each min starts at &H7FFF (32767), so the first sample compared
        ' becomes the new min. Current and voltage maxima start at 0, while the signed power
        ' channels below start their maxima at -32767.
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = &H0

        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = &H0

        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = &H0

        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = &H0

        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = &H0

        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = &H0

        max_pa_value = -&H7FFF
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = &H0

        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = &H0

        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = &H0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = &H0

        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = &H0

        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = &H0

        ' The totals P, Q and S use &H4FFF6, which is 327670, ten times 32767. min_q_value is
        ' seeded with 32767 instead.
        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = &H0

        max_q_value = -&H4FFF6
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = &H4FFF6
        avg_s_value = 0
        all_s_value = &H0

        ' Power-factor seeds here are ±10000. The frequency min starts at &H7A120 (500000).
        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = 0
        all_f_value = &H0
        ' calt_count goes back to 0 together with the all_* sums, so the count and the totals stay
        ' in step.
        calt_count = 0
    End Sub
    ''' <summary>
    ''' Resets the same scalar statistics and calt_count as the checkbox handler above, and leaves
    ''' calt_all_count alone. The only difference is the power-factor seed: ±&amp;H4E20 (20000)
    ''' instead of ±10000.
    ''' </summary>
    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs)
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = &H0

        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = &H0

        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = &H0

        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = &H0

        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = &H0

        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = &H0

        max_pa_value = -&H7FFF
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = &H0

        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = &H0

        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = &H0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = &H0

        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = &H0

        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = &H0

        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = &H0

        max_q_value = -&H4FFF6
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = &H4FFF6
        avg_s_value = 0
        all_s_value = &H0

        max_pf_value = -&H4E20
        min_pf_value = &H4E20
        avg_pf_value = 0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = 0
        all_f_value = &H0
        calt_count = 0
    End Sub

    ''' <summary>
    ''' Timer1 is switched off while the counters are zeroed and switched back on at the end.
    ''' DoEvents lets UI messages already queued run before the reset rather than after it.
    ''' </summary>
    Private Sub Button_clr_count_Click(sender As System.Object, e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Thread.Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the receive box as plain text, so any formatting is dropped. The file is written only
    ''' when the dialog returns OK with a non-empty file name.
    ''' </summary>
    Private Sub Button_save_receive_Click(sender As System.Object, e As System.EventArgs) Handles Button_save_receive.Click
        Dim saveData As New SaveFileDialog()
        saveData.DefaultExt = "*.txt"
        saveData.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If (saveData.ShowDialog() = DialogResult.OK) And (saveData.FileName.Length > 0) Then
            RichTextBox_receive.SaveFile(saveData.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(sender As System.Object, e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Toggles the receive area by comparing the button's own caption, so the captions set in each
    ''' branch must match these literals exactly or neither branch runs. Showing sets
    ''' flay_receive_arer to 55, enlarges the form and tab control, zeroes all counters and the
    ''' receive text, and enables saving. Hiding sets the flag to 0, shrinks the form and disables
    ''' saving.
    ''' </summary>
    Private Sub Button_display_receive_Click(sender As System.Object, e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            flay_receive_arer = 1 + 54
            Me.Width = 1066
            TabControl1.Height = 274
            Me.Height = 308
            send_data_count = 0
            receive_data_count = 0
            RichTextBox_receive.Text = ""
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            Button_save_receive.Enabled = True
        ElseIf Button_display_receive.Text = "关闭接收区" Then
            Button_display_receive.Text = "显示接收区"
            flay_receive_arer = 0
            Me.Width = 1066
            TabControl1.Height = 114
            Me.Height = 137
            Button_save_receive.Enabled = False
        End If
    End Sub


    Private Sub Button_phase_Click(sender As System.Object, e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Builds the 8-byte initialise frame: the address, &amp;HCE, &amp;HD4 and three zero bytes,
    ''' followed by the checksum.
    ''' </summary>
    Public Sub send_init_progarm()
        ' Any error, including a closed serial port, jumps to the label below and is passed on
        ' to the caller, so no frame is written.
        On Error GoTo send_init_progarm_Error


        Dim data(5) As Byte
        Dim temp_data1 As Integer
        data(0) = select_addr_value
        data(1) = &HCE
        data(2) = &HD4
        data(3) = 0
        data(4) = 0
        data(5) = 0
        ' CRC16 receives the array and its last index (5), and its result is split low byte first.
        ' Example: a result of 4660 (&H1234) gives data(6) = 52 (&H34) and data(7) = 18 (&H12).
        ' ReDim Preserve grows the array to eight bytes and keeps the six already set.
        temp_data1 = CRC16(data, UBound(data))
        ReDim Preserve data(7)
        data(6) = temp_data1 Mod 256
        data(7) = temp_data1 \ 256
        SerialPort1.Write(data, 0, 8)
        Exit Sub

send_init_progarm_Error:
        Throw Err.GetException()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends the initialise frame five times, 100 ms apart. DoEvents
    ''' keeps the UI responsive between sends. If send_init_progarm rethrows an error, control lands
    ''' at the label below, the message is shown, and the form stays open.
    ''' </summary>
    Private Sub Button_init_Click(sender As System.Object, e As System.EventArgs) Handles Button_init.Click
        On Error GoTo Button_init_Click_Error

        Dim i, test1 As Byte
        Dim data(5) As Byte
        ' MsgBox returns a MsgBoxResult. vbYes is 6, which fits in the Byte test1.
        test1 = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If test1 = vbYes Then
            For i = 0 To 4 Step 1
                send_init_progarm()
                Thread.Sleep(100)
                Application.DoEvents()

            Next
            ' After a further 300 ms, the list on frmmain is cleared and this form closes, so
            ' a successful initialising ends the session here.
            Thread.Sleep(300)
            frmmain.ListView1.Clear()
            Me.Close()
        End If
        Exit Sub

Button_init_Click_Error:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")
        Exit Sub
    End Sub

    ''' <summary>
    ''' After confirmation, writes eight registers starting at &amp;H0037 with sixteen zero bytes.
    ''' The frame follows the Modbus function 16 layout: address, &amp;H10, start high/low, register
    ''' count high/low, byte count, then data. The error label comes directly after the write, so
    ''' both success and any failure end without a message.
    ''' </summary>
    Private Sub Button_energy_Click(sender As System.Object, e As System.EventArgs)
        On Error GoTo Button_energy_Click_Error

        Dim temp_data As Integer
        Dim test1 As Integer
        Dim write_crc_data(22) As Byte
        test1 = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If test1 = vbYes Then
            write_crc_data(0) = select_addr_value
            write_crc_data(1) = &H10
            write_crc_data(2) = 0
            write_crc_data(3) = &H37
            write_crc_data(4) = 0
            write_crc_data(5) = 8
            write_crc_data(6) = 16
            write_crc_data(7) = 0
            write_crc_data(8) = 0
            write_crc_data(9) = 0
            write_crc_data(10) = 0
            write_crc_data(11) = 0
            write_crc_data(12) = 0
            write_crc_data(13) = 0
            write_crc_data(14) = 0
            write_crc_data(15) = 0
            write_crc_data(16) = 0
            write_crc_data(17) = 0
            write_crc_data(18) = 0
            write_crc_data(19) = 0
            write_crc_data(20) = 0
            write_crc_data(21) = 0
            write_crc_data(22) = 0


            ' The checksum covers indices 0 to 22. The two appended bytes make up the 25-byte
            ' frame written below.
            temp_data = CRC16(write_crc_data, UBound(write_crc_data))
            ReDim Preserve write_crc_data(24)
            write_crc_data(23) = temp_data Mod 256
            write_crc_data(24) = temp_data \ 256
            SerialPort1.Write(write_crc_data, 0, 25)
        End If
Button_energy_Click_Error:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sends a fixed 8-byte frame with command bytes &amp;H5A, &amp;HC8 and three &amp;H18 bytes.
    ''' It asks for no confirmation, and any failure exits silently through the label.
    ''' </summary>
    Private Sub Button_init_energy_Click(sender As System.Object, e As System.EventArgs)
        On Error GoTo Button_init_energy_Click_Error

        Dim temp_data As Integer
        Dim test1 As Byte

        Dim write_crc_data(5) As Byte

        write_crc_data(0) = select_addr_value
        write_crc_data(1) = &H5A
        write_crc_data(2) = &HC8
        write_crc_data(3) = &H18
        write_crc_data(4) = &H18
        write_crc_data(5) = &H18

        temp_data = CRC16(write_crc_data, UBound(write_crc_data))
        ReDim Preserve write_crc_data(7)
        write_crc_data(6) = temp_data Mod 256
        write_crc_data(7) = temp_data \ 256
        SerialPort1.Write(write_crc_data, 0, 8)

Button_init_energy_Click_Error:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sends command &amp;H5A &amp;HCD with a final byte of 1. Button_gain0_Click sends the same
    ''' frame with a final byte of 0, so the two frames differ only in byte 5 and in their
    ''' checksums.
    ''' </summary>
    Private Sub Button_gain5_Click(sender As System.Object, e As System.EventArgs)
        On Error GoTo Button_gain5_Click_Error


        Dim temp_data As Integer
        Dim test1 As Byte


        Dim write_crc_data(5) As Byte


        write_crc_data(0) = select_addr_value
        write_crc_data(1) = &H5A
        write_crc_data(2) = &HCD
        write_crc_data(3) = 0
        write_crc_data(4) = 0
        write_crc_data(5) = &H1

        temp_data = CRC16(write_crc_data, UBound(write_crc_data))
        ReDim Preserve write_crc_data(7)
        write_crc_data(6) = temp_data Mod 256
        write_crc_data(7) = temp_data \ 256
        SerialPort1.Write(write_crc_data, 0, 8)

Button_gain5_Click_Error:
        Exit Sub
    End Sub

    Private Sub Button_gain0_Click(sender As System.Object, e As System.EventArgs)
        On Error GoTo Button_gain0_Click_Error

        Dim temp_data As Integer
        Dim test1 As Byte

        Dim write_crc_data(5) As Byte

        write_crc_data(0) = select_addr_value
        write_crc_data(1) = &H5A
        write_crc_data(2) = &HCD
        write_crc_data(3) = 0
        write_crc_data(4) = 0
        write_crc_data(5) = 0

        temp_data = CRC16(write_crc_data, UBound(write_crc_data))
        ReDim Preserve write_crc_data(7)
        write_crc_data(6) = temp_data Mod 256
        write_crc_data(7) = temp_data \ 256
        SerialPort1.Write(write_crc_data, 0, 8)

Button_gain0_Click_Error:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Moving the caret to the end of the text and scrolling to it keeps the newest received text
    ''' in view after every change.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' The harmonic radio buttons store a register address in harm_reg. harva, harvb and harvc give
    ''' &amp;H100, &amp;H140 and &amp;H180; haria, harib and haric give &amp;H200, &amp;H240 and
    ''' &amp;H280, each 64 (&amp;H40) apart within its group. None of these handlers tests Checked,
    ''' so each one also runs when its button is unchecked.
    ''' </summary>
    Private Sub RadioButton_harvb_CheckedChanged(sender As System.Object, e As System.EventArgs)
        harm_reg = &H140
    End Sub

    Private Sub RadioButton_harva_CheckedChanged(sender As System.Object, e As System.EventArgs)
        harm_reg = &H100
    End Sub


    Private Sub RadioButton_harvc_CheckedChanged(sender As System.Object, e As System.EventArgs)
        harm_reg = &H180
    End Sub

    Private Sub RadioButton_haria_CheckedChanged(sender As System.Object, e As System.EventArgs)
        harm_reg = &H200
    End Sub

    Private Sub RadioButton_harib_CheckedChanged(sender As System.Object, e As System.EventArgs)
        harm_reg = &H240
    End Sub

    Private Sub RadioButton_haric_CheckedChanged(sender As System.Object, e As System.EventArgs)
        harm_reg = &H280
    End Sub

    ''' <summary>
    ''' flay_display_static is set to 0 by the jt buttons and RadioButton16, and to 1 by the dt
    ''' buttons. As with harm_reg, the value is written on every CheckedChanged, whether the button
    ''' is being checked or unchecked.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton16_CheckedChanged(sender As System.Object, e As System.EventArgs)
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt2_CheckedChanged(sender As System.Object, e As System.EventArgs)
        flay_display_static = 1
    End Sub


    Private Sub RadioButton_dt3_CheckedChanged(sender As System.Object, e As System.EventArgs)
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_jt3_CheckedChanged(sender As System.Object, e As System.EventArgs)
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_VA_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Writes two registers from &amp;H0053 using function &amp;H10 with a 4-byte payload: the
    ''' TextBox_vrange value, then the TextBox_irange value. Val turns unreadable text into 0, and
    ''' that 0 is sent as-is.
    ''' </summary>
    Private Sub Button_range_Click(sender As System.Object, e As System.EventArgs) Handles Button_range.Click
        On Error GoTo Button_range_Click_Error

        Dim crc_data1, temp_data1, temp_data2 As Integer

        Dim data(10) As Byte
        temp_data1 = Val(TextBox_vrange.Text)

        temp_data2 = Val(TextBox_irange.Text)
        data(0) = select_addr_value
        data(1) = &H10
        data(2) = 0
        data(3) = &H53
        data(4) = 0
        data(5) = 2
        data(6) = 4
        ' Values go high byte first, unlike the checksum. Example: 1000 becomes 3, then 232. A
        ' value above 65535 or below 0 overflows a Byte, and the handler then shows the error
        ' without sending.
        data(7) = temp_data1 \ 256
        data(8) = temp_data1 Mod 256
        data(9) = temp_data2 \ 256
        data(10) = temp_data2 Mod 256

        ' The checksum covers indices 0 to 10. With it appended, the frame is 13 bytes.
        crc_data1 = CRC16(data, UBound(data))
        ReDim Preserve data(12)
        data(11) = crc_data1 Mod 256
        data(12) = crc_data1 \ 256
        SerialPort1.Write(data, 0, 13)
        Exit Sub

Button_range_Click_Error:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")
        Exit Sub
    End Sub

    Private Sub Label22_Click(sender As System.Object, e As System.EventArgs)
    End Sub


    Private Sub TextBox_PC_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label136_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub RadioButton_PB_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows calt_all_count, clears the 24 groups of max/min/average boxes, then resets the
    ''' 24-entry arrays, the scalar power, power-factor and frequency statistics, and calt_count.
    ''' The voltage and current scalars such as max_ia_value are left unchanged. Here the array
    ''' maxima are seeded with -32767.
    ''' </summary>
    Private Sub Button_clr_zero_Click(sender As System.Object, e As System.EventArgs) Handles Button_clr_zero.Click
        TextBox_calt_count.Text = calt_all_count

        TextBox_maxvi1.Text = 0
        TextBox_minvi1.Text = 0
        TextBox_avgvi1.Text = 0

        TextBox_maxvi2.Text = 0
        TextBox_minvi2.Text = 0
        TextBox_avgvi2.Text = 0

        TextBox_maxvi3.Text = 0
        TextBox_minvi3.Text = 0
        TextBox_avgvi3.Text = 0


        TextBox_maxvi4.Text = 0
        TextBox_minvi4.Text = 0
        TextBox_avgvi4.Text = 0

        TextBox_maxvi5.Text = 0
        TextBox_minvi5.Text = 0
        TextBox_avgvi5.Text = 0

        TextBox_maxvi6.Text = 0
        TextBox_minvi6.Text = 0
        TextBox_avgvi6.Text = 0


        TextBox_maxvi7.Text = 0
        TextBox_minvi7.Text = 0
        TextBox_avgvi7.Text = 0

        TextBox_maxvi8.Text = 0
        TextBox_minvi8.Text = 0
        TextBox_avgvi8.Text = 0

        TextBox_maxvi9.Text = 0
        TextBox_minvi9.Text = 0
        TextBox_avgvi9.Text = 0


        TextBox_maxvi10.Text = 0
        TextBox_minvi10.Text = 0
        TextBox_avgvi10.Text = 0

        TextBox_maxvi11.Text = 0
        TextBox_minvi11.Text = 0
        TextBox_avgvi11.Text = 0

        TextBox_maxvi12.Text = 0
        TextBox_minvi12.Text = 0
        TextBox_avgvi12.Text = 0

        TextBox_maxvi13.Text = 0
        TextBox_minvi13.Text = 0
        TextBox_avgvi13.Text = 0

        TextBox_maxvi14.Text = 0
        TextBox_minvi14.Text = 0
        TextBox_avgvi14.Text = 0

        TextBox_maxvi15.Text = 0
        TextBox_minvi15.Text = 0
        TextBox_avgvi15.Text = 0

        TextBox_maxvi16.Text = 0
        TextBox_minvi16.Text = 0
        TextBox_avgvi16.Text = 0

        TextBox_maxvi17.Text = 0
        TextBox_minvi17.Text = 0
        TextBox_avgvi17.Text = 0


        TextBox_MAXVI18.Text = 0
        TextBox_MINVI18.Text = 0
        TextBox_AVGVI18.Text = 0

        TextBox_MAXVI19.Text = 0
        TextBox_MINVI19.Text = 0
        TextBox_AVGVI19.Text = 0

        TextBox_MAXVI20.Text = 0
        TextBox_MINVI20.Text = 0
        TextBox_AVGVI20.Text = 0

        TextBox_MAXVI21.Text = 0
        TextBox_MINVI21.Text = 0
        TextBoX_AVGVI21.Text = 0

        TextBox_MAXVI22.Text = 0
        TextBox_MINVI22.Text = 0
        TextBox_AVGVI22.Text = 0


        TextBox_MAXVI24.Text = 0
        TextBox_MINVI24.Text = 0
        TextBox_AVGVI24.Text = 0

        TextBox_MAXVI23.Text = 0
        TextBox_MINVI23.Text = 0
        TextBox_AVGVI23.Text = 0

        ' The loop covers all 24 entries, 0 to 23, of each array.
        For k = 0 To 23 Step 1
            max_vi_value(k) = -&H7FFF
            min_vi_value(k) = &H7FFF
            avg_vi_value(k) = 0
            all_vi_value(k) = &H0
        Next
        max_pa_value = -&H7FFF
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = &H0

        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = &H0

        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = &H0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = &H0

        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = &H0

        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = &H0

        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = &H0

        max_q_value = -&H4FFF6
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = &H4FFF6
        avg_s_value = 0
        all_s_value = &H0

        max_pf_value = -&H4E20
        min_pf_value = &H4E20
        avg_pf_value = 0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = 0
        all_f_value = &H0
        calt_count = 0
    End Sub


    ''' <summary>
    ''' This is the handler wired to the checkbox. It accepts counts from 10 to 3000000 and resets
    ''' the 24-entry arrays and the scalar power, power-factor and frequency statistics. It leaves
    ''' calt_count and the voltage and current scalars unchanged. Example: 2500000 is accepted,
    ''' while 0 or 3000001 becomes 10.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        '定义校准值的个数
        Dim test1 As Integer
        If CheckBox_en_calt_count.Checked = True Then

            test1 = Val(TextBox_calt_count.Text)
            If (test1 > 9 And test1 < 3000001) Then
                calt_all_count = test1
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到3000000之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")

            End If

            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True


            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        For k = 0 To 23 Step 1
            ' Array maxima start at 0 here, whereas Button_clr_zero_Click starts them at -32767.
            max_vi_value(k) = &H0
            min_vi_value(k) = &H7FFF
            avg_vi_value(k) = 0
            all_vi_value(k) = &H0
        Next
        max_pa_value = -&H7FFF
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = &H0

        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = &H0

        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = &H0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = &H0

        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = &H0

        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = &H0

        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = &H0

        max_q_value = -&H4FFF6
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = &H4FFF6
        avg_s_value = 0
        all_s_value = &H0

        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = 0
        all_f_value = &H0
    End Sub

    ''' <summary>
    ''' Asks for a percentage (default 50) and sends it multiplied by 100 as a 16-bit value, high
    ''' byte first, under command &amp;HCE &amp;HC3. Example: 50 becomes 5000, giving data(4) = 19
    ''' and data(5) = 136. Cancel, or text that cannot convert to Double, raises an error, and the
    ''' label below exits without sending. So does a value above 655.35 or a negative result,
    ''' because the byte assignment overflows.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        On Error GoTo Button2_Click_Error

        Dim crc_data1, temp_data1, flat As Integer

        Dim data(5) As Byte
        Dim test1 As Double
        test1 = InputBox("请输入额定值的百分比", "请输入校准值，最大额定值的100%", 50)
        ' Assigning the Double to an Integer rounds to the nearest whole number, so 33.333 gives
        ' 3333.
        temp_data1 = test1 * 100
        data(0) = select_addr_value
        data(1) = &HCE
        data(2) = &HC3
        data(3) = 0
        data(4) = temp_data1 \ 256
        data(5) = temp_data1 Mod 256
        crc_data1 = CRC16(data, UBound(data))
        ReDim Preserve data(7)
        data(6) = crc_data1 Mod 256
        data(7) = crc_data1 \ 256

        SerialPort1.Write(data, 0, 8)
Button2_Click_Error:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sends command &amp;HCE &amp;HC4 with the payload 0, 0, temp1. temp1 is never assigned, so it
    ''' stays 0 and the frame is fixed apart from the address byte.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        On Error GoTo Button3_Click_Error

        Dim temp1 As Byte
        Dim crc_data1 As Integer
        Dim data(5) As Byte
        Dim Str1(3) As Double

        data(0) = select_addr_value
        data(1) = &HCE
        data(2) = &HC4
        data(3) = 0
        data(4) = 0
        data(5) = temp1
        crc_data1 = CRC16(data, UBound(data))
        ReDim Preserve data(7)
        data(6) = crc_data1 Mod 256
        data(7) = crc_data1 \ 256

        SerialPort1.Write(data, 0, 8)
Button3_Click_Error:
        Exit Sub
    End Sub

    Private Sub TabPage_maxmin_Click(sender As System.Object, e As System.EventArgs) Handles TabPage_maxmin.Click
    End Sub

    Private Sub GroupBox_VI9_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox_VI9.Enter

    End Sub

    Private Sub Label69_Click(sender As System.Object, e As System.EventArgs) Handles Label69.Click

    End Sub

    Private Sub TextBox_calt_count_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_calt_count.TextChanged

    End Sub
#End Region
End Class
