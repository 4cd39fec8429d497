' Handles the device form's command buttons and statistics controls. Each command builds a byte
' frame from select_addr_value, a function byte and register or command bytes, appends the CRC16
' result low byte first and writes the frame to SerialPort1. The sample-count checkbox and the
' clear button reseed the shared max/min/avg/all fields and calt_count, so the next samples start
' a fresh run with maxima seeded low and minima seeded high. The zeroing handlers wired to buttons
' pause Timer1 around the confirmation, the write and a TimeDelay, then re-enable it on every exit
' path. The receive-area buttons resize the form, set flay_receive_arer and reset the send and
' receive counters shown beside the RichTextBox.
Partial Public Class AGC44
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters keystrokes so only digits and backspace (Chr(&amp;H8)) reach the count box, and
    ''' setting Handled to True swallows any other key. The Val parse and range check in the
    ''' checkbox handler still guard the value.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(&H8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checking the box takes the typed count and locks the box, so "500" gives calt_all_count =
    ''' 500. Anything outside 10 to 30000, such as "5" or an empty box (Val gives 0), falls back to
    ''' 10 and shows a warning. Unchecking unlocks the box and restores 100. Either way the
    ''' statistics are reseeded below, so a run never mixes samples taken under two count settings.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim a As Integer
        If CheckBox_en_calt_count.Checked = True Then
            a = Val(TextBox_calt_count.Text)
            ' VB's And evaluates both sides, and the accepted range is 10 to 30000 inclusive.
            If a > 9 And a < 30001 Then
                calt_all_count = a
            Else
                calt_all_count = 10
                ' Assigning the integer to Text relies on VB's implicit conversion, so the box
                ' shows "10".
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.Exclamation, "提示")
            End If
            ' Locking the box while checked keeps the displayed count equal to calt_all_count for
            ' the whole run.
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        ' Maxima start at a floor and minima at a ceiling, so the first sample replaces both.
        ' Current and voltage maxima start at 0, while signed power maxima start at -32767.
        max_ia_value = 0
        min_ia_value = 32767
        avg_ia_value = 0
        all_ia_value = 0

        max_ib_value = 0
        min_ib_value = 32767
        avg_ib_value = 0
        all_ib_value = 0

        max_ic_value = 0
        min_ic_value = 32767
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0
        min_va_value = 32767
        avg_va_value = 0
        all_va_value = 0

        max_vb_value = 0
        min_vb_value = 32767
        avg_vb_value = 0
        all_vb_value = 0

        max_vc_value = 0
        min_vc_value = 32767
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -32767
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = -32767
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = -32767
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -32767
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = -32767
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = -32767
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        ' The total P, Q and S fields use seeds ten times wider (327670) than the per-phase
        ' fields.
        max_p_value = -327670
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = -327670
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0

        ' Power-factor seeds here are ±10000, while the clear button below uses ±20000.
        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0

        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        ' Zeroing calt_count restarts the sample count for the new run.
        calt_count = 0
    End Sub

    ''' <summary>
    ''' Zeroes every displayed max/min/avg box, then reseeds the same accumulators the checkbox
    ''' handler does. It leaves calt_all_count alone, so the run restarts with its current length.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        TextBox_maxia.Text = 0
        TextBox_minia.Text = 0
        TextBox_avgia.Text = 0
        TextBox_maxib.Text = 0
        TextBox_minib.Text = 0
        TextBox_avgib.Text = 0
        TextBox_maxic.Text = 0
        TextBox_minic.Text = 0
        TextBox_avgic.Text = 0
        TextBox_maxva.Text = 0
        TextBox_minva.Text = 0
        TextBox_avgva.Text = 0
        TextBox_maxvb.Text = 0
        TextBox_minvb.Text = 0
        TextBox_avgvb.Text = 0
        TextBox_maxvc.Text = 0
        TextBox_minvc.Text = 0
        TextBox_avgvc.Text = 0
        TextBox_maxpa.Text = 0
        TextBox_minpa.Text = 0
        TextBox_avgpa.Text = 0
        TextBox_maxpb.Text = 0
        TextBox_minpb.Text = 0
        TextBox_avgpb.Text = 0
        TextBox_maxpc.Text = 0
        TextBox_minpc.Text = 0
        TextBox_avgpc.Text = 0
        TextBox_maxqa.Text = 0
        TextBox_minqa.Text = 0
        TextBox_avgqa.Text = 0
        TextBox_maxqb.Text = 0
        TextBox_minqb.Text = 0
        TextBox_avgqb.Text = 0
        TextBox_maxqc.Text = 0
        TextBox_minqc.Text = 0
        TextBox_avgqc.Text = 0
        TextBox_maxp.Text = 0
        TextBox_minp.Text = 0
        TextBox_avgp.Text = 0
        TextBox_maxq.Text = 0
        TextBox_minq.Text = 0
        TextBox_avgq.Text = 0
        TextBox_maxs.Text = 0
        TextBox_mins.Text = 0
        TextBox_avgs.Text = 0
        TextBox_maxpf.Text = 0
        TextBox_minpf.Text = 0
        TextBox_avgpf.Text = 0
        TextBox_maxf.Text = 0
        TextBox_minf.Text = 0
        TextBox_avgf.Text = 0

        ' Same seeds as the checkbox handler except for power factor, which is ±20000 here.
        max_ia_value = 0
        min_ia_value = 32767
        avg_ia_value = 0
        all_ia_value = 0

        max_ib_value = 0
        min_ib_value = 32767
        avg_ib_value = 0
        all_ib_value = 0

        max_ic_value = 0
        min_ic_value = 32767
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0
        min_va_value = 32767
        avg_va_value = 0
        all_va_value = 0

        max_vb_value = 0
        min_vb_value = 32767
        avg_vb_value = 0
        all_vb_value = 0

        max_vc_value = 0
        min_vc_value = 32767
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -32767
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = -32767
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = -32767
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -32767
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = -32767
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = -32767
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = -327670
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = -327670
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0

        max_pf_value = -20000
        min_pf_value = 20000
        avg_pf_value = 0
        all_pf_value = 0

        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        calt_count = 0
    End Sub

    ''' <summary>
    ''' Timer1 is stopped before the counters are zeroed so no tick runs in between. The 100 ms
    ''' sleep and DoEvents let already queued messages be processed first, and the timer restarts
    ''' only after all three boxes read 0.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Threading.Thread.Sleep(100)
        Application.DoEvents()

        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0

        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the receive box as plain text, so any RichTextBox formatting is dropped. And does not
    ''' short-circuit, so both conditions are evaluated, and a cancelled dialog fails the first one.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim a As New SaveFileDialog
        a.DefaultExt = "*.txt"
        a.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If a.ShowDialog() = Windows.Forms.DialogResult.OK And a.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(a.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        ' Clearing the text also fires TextChanged, which moves the caret to the empty end.
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button's caption is the state. Expanding to 308 px tall sets flay_receive_arer to 55,
    ''' wipes the received text and counters, and enables saving. Collapsing to 137 px sets the flag
    ''' to 0 and disables saving. A caption other than the two shown does nothing.
    ''' </summary>
    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            flay_receive_arer = 55
            Me.Width = 543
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
            Me.Width = 543
            TabControl1.Height = 114
            Me.Height = 137
            Button_save_receive.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sends the six command bytes (address, &amp;HCE, &amp;HCB, three zeros) followed by the
    ''' checksum, eight bytes in all.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click

        ' Any error, such as a closed port, jumps to the label at the end, so the frame is
        ' dropped with the error message.
        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim write_bytes(5) As Byte
        write_bytes(0) = select_addr_value
        write_bytes(1) = &HCE
        write_bytes(2) = &HCB

        write_bytes(3) = 0
        write_bytes(4) = 0
        write_bytes(5) = 0
        ' CRC16 gets the array and its upper bound (5 here) before the array grows, so the
        ' checksum covers only the six command bytes.
        CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
        ' ReDim Preserve keeps bytes 0–5 and adds slots 6 and 7 for the checksum.
        ReDim Preserve write_bytes(7)
        ' The checksum goes low byte first: a CRC_R of &H1234 gives byte 6 = &H34 and byte 7 =
        ' &H12.
        write_bytes(6) = CRC_R Mod (256)
        write_bytes(7) = CRC_R \ (256)
        SerialPort1.Write(write_bytes, 0, 8)
msgwrite_err:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")

    End Sub

    ''' <summary>
    ''' Builds the six-byte init frame (address, &amp;HCE, &amp;HD4, three zero bytes) plus the
    ''' checksum. Errors end the method with the error message.
    ''' </summary>
    Public Sub send_init_progarm()

        On Error GoTo msgwrite_err1
        Dim CRC_R As Integer
        Dim write_bytes(5) As Byte
        write_bytes(0) = select_addr_value
        write_bytes(1) = &HCE
        write_bytes(2) = &HD4

        write_bytes(3) = 0
        write_bytes(4) = 0
        write_bytes(5) = 0
        CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = CRC_R Mod (256)
        write_bytes(7) = CRC_R \ (256)
        SerialPort1.Write(write_bytes, 0, 8)
msgwrite_err1:
        ' Because the error is handled inside this method, a caller's loop such as Button_init's
        ' carries on to its next call after a failed write.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends the init frame five times 100 ms apart, waits 300 ms,
    ''' clears frmmain.ListView1 and closes this form. q first holds the MsgBox result (Yes is 6,
    ''' which fits a Byte) and is then reused as the loop counter.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click

        On Error GoTo msgwrite_err2
        Dim q As Byte
        Dim write_bytes(5) As Byte
        ' Any answer other than Yes skips straight to the label.
        q = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If q = MsgBoxResult.Yes Then
            ' Five sends (q = 0 to 4), each followed by DoEvents so the form keeps processing
            ' messages between sleeps.
            For q = 0 To 4
                send_init_progarm()
                Threading.Thread.Sleep(100)
                Application.DoEvents()
            Next
            Threading.Thread.Sleep(300)
            frmmain.ListView1.Clear()
            Me.Close()
        End If
' The label shows no message, so an error here, for example from frmmain or Me.Close, ends the
' click quietly.
msgwrite_err2:

    End Sub

    ''' <summary>
    ''' Builds a write of eight registers starting at register 55 (bytes 2–3 = 0, 55) with a byte
    ''' count of 16 and all data zero. The 7 header bytes plus 16 data bytes give indices 0–22, and
    ''' the two checksum bytes make the 25 sent.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(22) As Byte
        q = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        ' Comparing the MsgBox result with DialogResult.Yes works because MsgBoxResult.Yes and
        ' DialogResult.Yes share the value 6.
        If q = Windows.Forms.DialogResult.Yes Then

            write_bytes(0) = select_addr_value
            write_bytes(1) = &H10
            write_bytes(2) = 0
            write_bytes(3) = 55
            write_bytes(4) = 0
            write_bytes(5) = 8
            write_bytes(6) = 16
            write_bytes(7) = 0
            write_bytes(8) = 0
            write_bytes(9) = 0

            write_bytes(10) = 0
            write_bytes(11) = 0
            write_bytes(12) = 0
            write_bytes(13) = 0
            write_bytes(14) = 0
            write_bytes(15) = 0
            write_bytes(16) = 0
            write_bytes(17) = 0
            write_bytes(18) = 0
            write_bytes(19) = 0
            write_bytes(20) = 0
            write_bytes(21) = 0
            write_bytes(22) = 0
            CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
            ReDim Preserve write_bytes(24)
            write_bytes(23) = CRC_R Mod (256)
            write_bytes(24) = CRC_R \ (256)

            SerialPort1.Write(write_bytes, 0, 25)


        End If
msgwrite_err:

    End Sub

    ''' <summary>
    ''' Sends &amp;HCE, &amp;HC8 followed by three bytes of 24 at once, with no confirmation prompt.
    ''' Its error label shows nothing, so a failed write passes silently.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init_energy.Click

        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(5) As Byte


        write_bytes(0) = select_addr_value
        write_bytes(1) = &HCE
        write_bytes(2) = &HC8
        write_bytes(3) = 24
        write_bytes(4) = 24
        write_bytes(5) = 24
        CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = CRC_R Mod (256)
        write_bytes(7) = CRC_R \ (256)
        SerialPort1.Write(write_bytes, 0, 8)

msgwrite_err:

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Writes two registers starting at register 83: first the current range, then the voltage
    ''' range, each split high byte first. An entry of 1000 gives 3 (1000 \ 256) and 232 (1000 Mod
    ''' 256). The data bytes go high byte first, while the checksum goes low byte first.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gain5.Click

        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim ii As Integer
        Dim jj As Integer
        Dim write_bytes(10) As Byte
        ' Val yields 0 for non-numeric text, so an empty box sends 0. A value above 65535, or a
        ' negative one, won't fit the byte slots; it raises an error, and the silent label drops
        ' the frame.
        jj = Val(TextBox_vrange.Text)
        ii = Val(TextBox_irange.Text)
        write_bytes(0) = select_addr_value
        write_bytes(1) = &H10
        write_bytes(2) = 0
        write_bytes(3) = 83
        write_bytes(4) = 0
        write_bytes(5) = 2
        write_bytes(6) = 4

        write_bytes(7) = ii \ (256)
        write_bytes(8) = ii Mod (256)

        write_bytes(9) = jj \ (256)
        write_bytes(10) = jj Mod (256)

        ' CRC16 receives upper bound 10, covering the 11 frame bytes, before the array grows to
        ' 13.
        CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
        ReDim Preserve write_bytes(12)
        write_bytes(11) = CRC_R Mod (256)
        write_bytes(12) = CRC_R \ (256)

        SerialPort1.Write(write_bytes, 0, 13)

msgwrite_err:

    End Sub

    ''' <summary>
    ''' Sends command &amp;H5A, &amp;HCD with three zero bytes plus the checksum, in the same
    ''' eight-byte layout as the phase command.
    ''' </summary>
    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim write_bytes(5) As Byte

        write_bytes(0) = select_addr_value
        write_bytes(1) = &H5A
        write_bytes(2) = &HCD
        write_bytes(3) = 0
        write_bytes(4) = 0
        write_bytes(5) = 0
        CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = CRC_R Mod (256)
        write_bytes(7) = CRC_R \ (256)
        SerialPort1.Write(write_bytes, 0, 8)

msgwrite_err:

    End Sub


    ''' <summary>
    ''' Moving the caret to the end and scrolling keeps the newest received text in view after every
    ''' change, including after the box is cleared.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()

    End Sub

    ''' <summary>
    ''' 2倍放大: function 6 writes 1 to register &amp;H64, as the other forms' 2倍放大 buttons do.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim write_bytes(5) As Byte

        ' Function-6 layout: the register sits at bytes 2–3 (0, &H64) and the value at bytes 4–5
        ' (0, 1), each high byte first.
        write_bytes(0) = select_addr_value
        write_bytes(1) = &H6
        write_bytes(2) = 0
        write_bytes(3) = &H64
        write_bytes(4) = 0
        write_bytes(5) = 1
        CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = CRC_R Mod (256)
        write_bytes(7) = CRC_R \ (256)
        SerialPort1.Write(write_bytes, 0, 8)

msgwrite_err:

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub GroupBox_C_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox_C.Enter

    End Sub

    Private Sub RadioButton_VC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Timer1 is stopped before the prompt, so it stays paused while the user decides. The label's
    ''' Timer1.Enabled = True restarts it on every path: No, success or error. The frame writes 24
    ''' registers starting at register 256 (bytes 2–3 = 1, 0) with 48 data bytes; 7 + 48 = 55 bytes,
    ''' and the checksum makes the 57 written.
    ''' </summary>
    Private Sub Button_SFKWH_CLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SFKWH_CLEAR.Click
        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(54) As Byte
        Timer1.Enabled = False
        q = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If q = Windows.Forms.DialogResult.Yes Then

            write_bytes(0) = select_addr_value
            write_bytes(1) = &H10
            write_bytes(2) = 1
            write_bytes(3) = 0
            write_bytes(4) = 0
            write_bytes(5) = 24
            write_bytes(6) = 48
            ' These explicit zeros match the values a new Byte array already holds.
            write_bytes(7) = 0
            write_bytes(8) = 0
            write_bytes(9) = 0

            write_bytes(10) = 0
            write_bytes(11) = 0
            write_bytes(12) = 0
            write_bytes(13) = 0
            write_bytes(14) = 0
            write_bytes(15) = 0
            write_bytes(16) = 0
            write_bytes(17) = 0
            write_bytes(18) = 0
            write_bytes(19) = 0
            write_bytes(20) = 0
            write_bytes(21) = 0
            write_bytes(22) = 0

            write_bytes(23) = 0
            write_bytes(24) = 0
            write_bytes(25) = 0
            write_bytes(26) = 0
            write_bytes(27) = 0
            write_bytes(28) = 0
            write_bytes(29) = 0
            write_bytes(30) = 0
            write_bytes(31) = 0
            write_bytes(32) = 0
            write_bytes(33) = 0
            write_bytes(34) = 0
            write_bytes(35) = 0

            write_bytes(36) = 0
            write_bytes(37) = 0
            write_bytes(38) = 0
            write_bytes(39) = 0
            write_bytes(40) = 0
            write_bytes(41) = 0
            write_bytes(42) = 0
            write_bytes(43) = 0
            write_bytes(44) = 0
            write_bytes(45) = 0
            write_bytes(46) = 0
            write_bytes(47) = 0
            write_bytes(48) = 0

            write_bytes(49) = 0
            write_bytes(50) = 0
            write_bytes(51) = 0
            write_bytes(52) = 0
            write_bytes(53) = 0
            write_bytes(54) = 0


            ' The checksum is taken over the 55-byte frame (upper bound 54) before the array grows
            ' to 57.
            CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
            ReDim Preserve write_bytes(56)
            write_bytes(55) = CRC_R Mod (256)
            write_bytes(56) = CRC_R \ (256)

            SerialPort1.Write(write_bytes, 0, 57)
            ' TimeDelay(500) runs before the label, so Timer1 stays off until it returns.
            TimeDelay(500)
        End If
msgwrite_err:
        ' Any error message is shown before the timer restarts.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
        Timer1.Enabled = True

    End Sub

    Private Sub Button_energy_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click

    End Sub

    ''' <summary>
    ''' Follows the same pattern as the energy clears, but larger: 32 registers from register 220
    ''' with a byte count of 64. That gives 7 + 64 = 71 bytes (indices 0–70), and the checksum
    ''' brings the total written to 73.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(70) As Byte
        Timer1.Enabled = False
        q = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If q = Windows.Forms.DialogResult.Yes Then

            write_bytes(0) = select_addr_value
            write_bytes(1) = &H10
            write_bytes(2) = 0
            write_bytes(3) = 220
            write_bytes(4) = 0
            write_bytes(5) = 32
            write_bytes(6) = 64
            write_bytes(7) = 0
            write_bytes(8) = 0
            write_bytes(9) = 0

            write_bytes(10) = 0
            write_bytes(11) = 0
            write_bytes(12) = 0
            write_bytes(13) = 0
            write_bytes(14) = 0
            write_bytes(15) = 0
            write_bytes(16) = 0
            write_bytes(17) = 0
            write_bytes(18) = 0
            write_bytes(19) = 0
            write_bytes(20) = 0
            write_bytes(21) = 0
            write_bytes(22) = 0

            write_bytes(23) = 0
            write_bytes(24) = 0
            write_bytes(25) = 0
            write_bytes(26) = 0
            write_bytes(27) = 0
            write_bytes(28) = 0
            write_bytes(29) = 0
            write_bytes(30) = 0
            write_bytes(31) = 0
            write_bytes(32) = 0
            write_bytes(33) = 0
            write_bytes(34) = 0
            write_bytes(35) = 0

            write_bytes(36) = 0
            write_bytes(37) = 0
            write_bytes(38) = 0
            write_bytes(39) = 0
            write_bytes(40) = 0
            write_bytes(41) = 0
            write_bytes(42) = 0
            write_bytes(43) = 0
            write_bytes(44) = 0
            write_bytes(45) = 0
            write_bytes(46) = 0
            write_bytes(47) = 0
            write_bytes(48) = 0

            write_bytes(49) = 0
            write_bytes(50) = 0
            write_bytes(51) = 0
            write_bytes(52) = 0
            write_bytes(53) = 0
            write_bytes(54) = 0
            write_bytes(55) = 0
            write_bytes(56) = 0
            write_bytes(57) = 0
            write_bytes(58) = 0
            write_bytes(59) = 0
            write_bytes(60) = 0
            write_bytes(61) = 0

            write_bytes(62) = 0
            write_bytes(63) = 0
            write_bytes(64) = 0
            write_bytes(65) = 0
            write_bytes(66) = 0
            write_bytes(67) = 0
            write_bytes(68) = 0
            write_bytes(69) = 0
            write_bytes(70) = 0

            CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
            ReDim Preserve write_bytes(72)
            write_bytes(71) = CRC_R Mod (256)
            write_bytes(72) = CRC_R \ (256)

            SerialPort1.Write(write_bytes, 0, 73)
            TimeDelay(500)
        End If
msgwrite_err:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Same frame as Button_SFKWH_CLEAR, but starting at register 280 (1 × 256 + 24). With 256, 304
    ''' and 328 on the neighbouring buttons, the four 24-register clears cover registers 256 to 351
    ''' back to back.
    ''' </summary>
    Private Sub Button_SFKVARH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SFKVARH.Click
        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(54) As Byte
        Timer1.Enabled = False
        q = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If q = Windows.Forms.DialogResult.Yes Then

            write_bytes(0) = select_addr_value
            write_bytes(1) = &H10
            write_bytes(2) = 1
            write_bytes(3) = 24
            write_bytes(4) = 0
            write_bytes(5) = 24
            write_bytes(6) = 48
            write_bytes(7) = 0
            write_bytes(8) = 0
            write_bytes(9) = 0

            write_bytes(10) = 0
            write_bytes(11) = 0
            write_bytes(12) = 0
            write_bytes(13) = 0
            write_bytes(14) = 0
            write_bytes(15) = 0
            write_bytes(16) = 0
            write_bytes(17) = 0
            write_bytes(18) = 0
            write_bytes(19) = 0
            write_bytes(20) = 0
            write_bytes(21) = 0
            write_bytes(22) = 0

            write_bytes(23) = 0
            write_bytes(24) = 0
            write_bytes(25) = 0
            write_bytes(26) = 0
            write_bytes(27) = 0
            write_bytes(28) = 0
            write_bytes(29) = 0
            write_bytes(30) = 0
            write_bytes(31) = 0
            write_bytes(32) = 0
            write_bytes(33) = 0
            write_bytes(34) = 0
            write_bytes(35) = 0

            write_bytes(36) = 0
            write_bytes(37) = 0
            write_bytes(38) = 0
            write_bytes(39) = 0
            write_bytes(40) = 0
            write_bytes(41) = 0
            write_bytes(42) = 0
            write_bytes(43) = 0
            write_bytes(44) = 0
            write_bytes(45) = 0
            write_bytes(46) = 0
            write_bytes(47) = 0
            write_bytes(48) = 0

            write_bytes(49) = 0
            write_bytes(50) = 0
            write_bytes(51) = 0
            write_bytes(52) = 0
            write_bytes(53) = 0
            write_bytes(54) = 0


            CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
            ReDim Preserve write_bytes(56)
            write_bytes(55) = CRC_R Mod (256)
            write_bytes(56) = CRC_R \ (256)

            SerialPort1.Write(write_bytes, 0, 57)
            TimeDelay(500)
        End If
msgwrite_err:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts at register 304 (1 × 256 + 48); otherwise it is identical to the other 24-register
    ''' clears, including the Timer1 pause and the 500 ms TimeDelay.
    ''' </summary>
    Private Sub Button_SNKWH_CLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SNKWH_CLEAR.Click
        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(54) As Byte
        Timer1.Enabled = False
        q = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If q = Windows.Forms.DialogResult.Yes Then

            write_bytes(0) = select_addr_value
            write_bytes(1) = &H10
            write_bytes(2) = 1
            write_bytes(3) = 48
            write_bytes(4) = 0
            write_bytes(5) = 24
            write_bytes(6) = 48
            write_bytes(7) = 0
            write_bytes(8) = 0
            write_bytes(9) = 0

            write_bytes(10) = 0
            write_bytes(11) = 0
            write_bytes(12) = 0
            write_bytes(13) = 0
            write_bytes(14) = 0
            write_bytes(15) = 0
            write_bytes(16) = 0
            write_bytes(17) = 0
            write_bytes(18) = 0
            write_bytes(19) = 0
            write_bytes(20) = 0
            write_bytes(21) = 0
            write_bytes(22) = 0

            write_bytes(23) = 0
            write_bytes(24) = 0
            write_bytes(25) = 0
            write_bytes(26) = 0
            write_bytes(27) = 0
            write_bytes(28) = 0
            write_bytes(29) = 0
            write_bytes(30) = 0
            write_bytes(31) = 0
            write_bytes(32) = 0
            write_bytes(33) = 0
            write_bytes(34) = 0
            write_bytes(35) = 0

            write_bytes(36) = 0
            write_bytes(37) = 0
            write_bytes(38) = 0
            write_bytes(39) = 0
            write_bytes(40) = 0
            write_bytes(41) = 0
            write_bytes(42) = 0
            write_bytes(43) = 0
            write_bytes(44) = 0
            write_bytes(45) = 0
            write_bytes(46) = 0
            write_bytes(47) = 0
            write_bytes(48) = 0

            write_bytes(49) = 0
            write_bytes(50) = 0
            write_bytes(51) = 0
            write_bytes(52) = 0
            write_bytes(53) = 0
            write_bytes(54) = 0


            CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
            ReDim Preserve write_bytes(56)
            write_bytes(55) = CRC_R Mod (256)
            write_bytes(56) = CRC_R \ (256)

            SerialPort1.Write(write_bytes, 0, 57)
            TimeDelay(500)
        End If
msgwrite_err:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Same frame again, starting at register 328 (1 × 256 + 72), the reverse kvarh block that
    ''' state 11 reads. The 48 data bytes stay at the array's zeros.
    ''' </summary>
    Private Sub Button_SNKVARH_CLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SNKVARH_CLEAR.Click
        On Error GoTo msgwrite_err
        Dim CRC_R As Integer
        Dim q As Integer
        Dim write_bytes(54) As Byte
        Timer1.Enabled = False
        q = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If q = Windows.Forms.DialogResult.Yes Then

            write_bytes(0) = select_addr_value
            write_bytes(1) = &H10
            write_bytes(2) = 1
            write_bytes(3) = 72
            write_bytes(4) = 0
            write_bytes(5) = 24
            write_bytes(6) = 48

            CRC_R = CRC16(write_bytes, CByte(UBound(write_bytes)))
            ReDim Preserve write_bytes(56)
            write_bytes(55) = CRC_R Mod (256)
            write_bytes(56) = CRC_R \ (256)

            SerialPort1.Write(write_bytes, 0, 57)
            TimeDelay(500)
        End If
msgwrite_err:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
        Timer1.Enabled = True
    End Sub
End Class
