' Builds fixed command frames and writes them to SerialPort1, and resets the running statistics
' and traffic counters kept in form-level fields. Each frame starts with select_addr_value,
' carries command bytes, and ends with the CRC16 result split low byte first, then high byte. Most
' senders show a port error in a message box or drop it silently; send_init_progarm instead
' records it in init_send_failed, which Button_init_Click clears before five sends and checks
' afterwards. The statistics resets put each max at a low bound, each min at a high bound, each
' avg and all field at zero, and zero calt_count. The option handlers only store harm_reg or
' flay_display_static for other code to read.
Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True by send_init_progarm when a write raises an error. Button_init_Click resets it
    ''' to False before its send loop and reads it after the loop, so one failure among the five
    ''' sends is enough to report failure.
    ''' </summary>
    Private init_send_failed As Boolean

    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        ' Any runtime error, such as writing to a closed port, jumps to exit_err, which shows the
        ' error, and nothing is sent.
        On Error GoTo exit_err
        ' The frame is six bytes: the device address, then five command bytes. Only byte 2 differs
        ' among the three calibration commands here (&HC0, &HC1, &HC2). revalue is declared but
        ' not read.
        Dim crc, revalue As Integer, ToSendBuffer(5) As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &HCE               '功能码
        ToSendBuffer(2) = &HC0               '功能码
        ToSendBuffer(3) = &H0               '功能码
        ToSendBuffer(4) = &H0               '功能码
        ToSendBuffer(5) = &H0               '功能码
        ' CRC16 receives the whole six-byte buffer and its UBound, 5, before the array grows. The
        ' checksum therefore covers bytes 0 to 5 only.
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ' ReDim Preserve keeps bytes 0 to 5 and adds two slots. The CRC goes in low byte first:
        ' for crc = &H1234 (4660), 4660 Mod 256 = &H34 goes in byte 6 and 4660 \ 256 = &H12 goes
        ' in byte 7.
        ToSendBuffer(6) = (crc) Mod 256 'crc
        ToSendBuffer(7) = (crc) \ 256
        ' All eight bytes are written in one call. An open-port or timeout error here jumps to
        ' exit_err instead of reaching Exit Sub.
        SerialPort1.Write(ToSendBuffer, 0, 8)
        Exit Sub
exit_err:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Clears only TextBoxRecieve. RichTextBox_receive and the send and receive counters keep
        ' their contents.
        TextBoxRecieve.Text = ""
    End Sub

    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(5) As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &HCE               '功能码
        ' Same frame as the zero command apart from byte 2. Errors are shown the same way.
        ToSendBuffer(2) = &HC1               '功能码
        ToSendBuffer(3) = &H0               '功能码
        ToSendBuffer(4) = &H0               '功能码
        ToSendBuffer(5) = &H0               '功能码
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ToSendBuffer(6) = (crc) Mod 256 'crc
        ToSendBuffer(7) = (crc) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 8)
        Exit Sub
exit_err:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub

    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo exit_err
        Dim crcdata As Integer, revalue As Integer, ToSendBuffer(5) As Byte, bytereaddata(3) As Double, count As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &HCE               '功能码
        ToSendBuffer(2) = &HC2               '功能码
        ToSendBuffer(3) = &H0               '功能码
        ToSendBuffer(4) = &H0               '功能码
        ' count is a local Byte that is never assigned, so byte 5 always goes out as 0. The frame
        ' matches the other calibration commands except for byte 2.
        ToSendBuffer(5) = count               '功能码
        crcdata = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ToSendBuffer(6) = (crcdata) Mod 256 'crc
        ToSendBuffer(7) = (crcdata) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 8)
        Exit Sub
exit_err:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub

    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Lets through digit characters and backspace (Chr(8)) and drops every other key, so the
        ' count box holds only digits. Pasted text does not pass through this filter.
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8)) = True Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim vval As Integer
        If CheckBox_en_calt_count.Checked = True Then
            ' Val reads the leading number in the text. An empty or non-numeric box gives 0 and so
            ' falls into the out-of-range branch.
            vval = Val(TextBox_calt_count.Text)
            ' Accepts 10 to 30000 inclusive. For example, "25000" becomes calt_all_count = 25000,
            ' while "5" or "40000" resets both the field and the box to 10 and shows the range
            ' message.
            If vval > 9 And vval < 30001 Then
                calt_all_count = vval
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", vbInformation, "提示")
            End If
            ' While the box is checked the count is locked. Unchecking unlocks it and restores the
            ' count to 100.
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        ' Whichever way the checkbox goes, every running statistic restarts, so a new count never
        ' mixes with samples gathered under the old one.
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = &H0
        all_ia_value = &H0


        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = &H0
        all_ib_value = &H0


        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = &H0
        all_ic_value = &H0


        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = &H0
        all_va_value = &H0

        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = &H0
        all_vb_value = &H0

        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = &H0
        all_vc_value = &H0

        ' Signed channels start max at &HFFFF8001 (-32767) and min at &H7FFF (32767). The first
        ' sample is then both the new max and the new min.
        max_pa_value = &HFFFF8001
        min_pa_value = &H7FFF
        avg_pa_value = &H0
        all_pa_value = &H0


        max_pb_value = &HFFFF8001
        min_pb_value = &H7FFF
        avg_pb_value = &H0
        all_pb_value = &H0

        max_pc_value = &HFFFF8001
        min_pc_value = &H7FFF
        avg_pc_value = &H0
        all_pc_value = &H0

        max_qa_value = &HFFFF8001
        min_qa_value = &H7FFF
        avg_qa_value = &H0
        all_qa_value = &H0


        max_qb_value = &HFFFF8001
        min_qb_value = &H7FFF
        avg_qb_value = &H0
        all_qb_value = &H0

        max_qc_value = &HFFFF8001
        min_qc_value = &H7FFF
        avg_qc_value = &H0
        all_qc_value = &H0

        ' The total active channel uses a wider window: max starts at &HFFFB000A (-327670) and min
        ' at &H4FFF6 (327670). The reactive total pairs the same low max with a min of only 32767.
        max_p_value = &HFFFB000A
        min_p_value = &H4FFF6
        avg_p_value = &H0
        all_p_value = &H0

        max_q_value = &HFFFB000A
        min_q_value = &H7FFF
        avg_q_value = &H0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = &H4FFF6
        avg_s_value = &H0
        all_s_value = &H0

        ' In this reset, pf starts with max at &HFFFFD8F0 (-10000) and min at &H2710 (10000).
        max_pf_value = &HFFFFD8F0
        min_pf_value = &H2710
        avg_pf_value = &H0
        all_pf_value = &H0

        max_f_value = &H0
        ' Frequency min starts at &H7A120 (500000). Its max starts at 0, like the other unsigned
        ' channels.
        min_f_value = &H7A120
        avg_f_value = &H0
        all_f_value = &H0
        ' Setting calt_count to zero restarts the sample count that goes with the cleared all_
        ' sums.
        calt_count = 0
    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Performs the same reset as the checkbox handler but leaves calt_all_count and the text
        ' box as they are.
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = &H0
        all_ia_value = &H0


        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = &H0
        all_ib_value = &H0


        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = &H0
        all_ic_value = &H0


        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = &H0
        all_va_value = &H0

        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = &H0
        all_vb_value = &H0

        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = &H0
        all_vc_value = &H0

        max_pa_value = &HFFFF8001
        min_pa_value = &H7FFF
        avg_pa_value = &H0
        all_pa_value = &H0


        max_pb_value = &HFFFF8001
        min_pb_value = &H7FFF
        avg_pb_value = &H0
        all_pb_value = &H0

        max_pc_value = &HFFFF8001
        min_pc_value = &H7FFF
        avg_pc_value = &H0
        all_pc_value = &H0

        max_qa_value = &HFFFF8001
        min_qa_value = &H7FFF
        avg_qa_value = &H0
        all_qa_value = &H0


        max_qb_value = &HFFFF8001
        min_qb_value = &H7FFF
        avg_qb_value = &H0
        all_qb_value = &H0

        max_qc_value = &HFFFF8001
        min_qc_value = &H7FFF
        avg_qc_value = &H0
        all_qc_value = &H0

        max_p_value = &HFFFB000A
        min_p_value = &H4FFF6
        avg_p_value = &H0
        all_p_value = &H0

        max_q_value = &HFFFB000A
        min_q_value = &H7FFF
        avg_q_value = &H0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = &H4FFF6
        avg_s_value = &H0
        all_s_value = &H0

        ' Here pf starts wider than in the checkbox reset: max at &HFFFFB1E0 (-20000) and min at
        ' &H4E20 (20000).
        max_pf_value = &HFFFFB1E0
        min_pf_value = &H4E20
        avg_pf_value = &H0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = &H0
        all_f_value = &H0
        calt_count = 0
    End Sub

    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        ' Timer1 is stopped and pending window messages are processed before the counters are
        ' zeroed. This keeps a Timer1 tick from running in the middle of the reset. The timer is
        ' restarted at the end.
        Timer1.Enabled = False
        Threading.Thread.Sleep(100)
        Windows.Forms.Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub

    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim n As New SaveFileDialog
        n.DefaultExt = "*.txt"
        n.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        ' Uses And, not AndAlso, so FileName.Length is evaluated even when the dialog is
        ' cancelled. A cancelled dialog gives an empty name, which fails the test.
        If n.ShowDialog = Windows.Forms.DialogResult.OK And n.FileName.Length > 0 Then
            ' Writes the receive box as plain text, without RTF formatting, to the chosen path.
            RichTextBox_receive.SaveFile(n.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        ' The button caption is the toggle state. Only the two exact captions are handled; any
        ' other text leaves the form unchanged.
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            ' flay_receive_arer is &H37 while the receive area is shown and &H0 when it is hidden.
            ' The form then grows to 308 or shrinks to 137 pixels high.
            flay_receive_arer = &H37
            Me.Width = 543
            TabControl1.Height = 274
            Me.Height = 308
            ' Opening the receive area starts fresh: counters, count boxes and received text are
            ' all cleared. Closing it clears nothing and only disables saving.
            send_data_count = 0
            receive_data_count = 0
            RichTextBox_receive.Text = ""
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            Button_save_receive.Enabled = True
        ElseIf Button_display_receive.Text = "关闭接收区" Then
            Button_display_receive.Text = "显示接收区"
            flay_receive_arer = &H0
            Me.Width = 543
            TabControl1.Height = 114
            Me.Height = 137
            Button_save_receive.Enabled = False
        End If
    End Sub

    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(5) As Byte
        ' The phase command is sent only when PF_ALL lies strictly between 4900 and 5100. For
        ' example, 5000 sends the frame, while 4900 or 5100 shows the warning instead.
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            ToSendBuffer(0) = select_addr_value '起始位
            ToSendBuffer(1) = &H5A               '功能码
            ToSendBuffer(2) = &HCB               '功能码
            ToSendBuffer(3) = &H0               '功能码
            ToSendBuffer(4) = &H0               '功能码
            ToSendBuffer(5) = &H0               '功能码
            crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
            ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
            ToSendBuffer(6) = (crc) Mod 256  'crc
            ToSendBuffer(7) = (crc) \ 256
            SerialPort1.Write(ToSendBuffer, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", vbInformation, "提示")
        End If
' There is no Exit Sub above this label, so both normal completion and errors reach it. Any port
' error is swallowed without a message.
exit_err:
    End Sub

    Public Sub send_init_progarm()
        ' Callable from outside the form. Instead of showing a message box, it reports a failed
        ' write only through init_send_failed, so a caller sending repeatedly gets one summary at
        ' the end.
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(5) As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &HCE           '功能码
        ToSendBuffer(2) = &HD4           '功能码
        ToSendBuffer(3) = &H0               '功能码
        ToSendBuffer(4) = &H0               '功能码
        ToSendBuffer(5) = &H0               '功能码
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ToSendBuffer(6) = (crc) Mod 256  'crc
        ToSendBuffer(7) = (crc) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 8)
        Exit Sub
exit_err:
        init_send_failed = True
    End Sub

    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo exit_err
        Dim vval As Byte, ToSendBuffer(5) As Byte
        Dim iCount As Integer
        ' vval is a Byte holding the MsgBox result, where vbYes is 6. The same variable is then
        ' reused as the loop counter, which is safe because the answer has already been tested.
        vval = MsgBox("产品初始化，初始化后产品将需要重新调试", vbYesNo, "提示")
        If vval = vbYes Then
            init_send_failed = False
            ' Sends the initialisation frame five times, 100 ms apart. DoEvents keeps the window
            ' responsive between sends. init_send_failed collects any failure across all five.
            For vval = 0 To 4
                send_init_progarm()
                Threading.Thread.Sleep(100)
                Windows.Forms.Application.DoEvents()
            Next vval
            ' After a failure the form stays open and frmmain's list is kept.
            If init_send_failed Then
                MsgBox("初始化指令发送失败", vbInformation, "提示")
                Exit Sub
            End If
            Threading.Thread.Sleep(300)
            ' After a 300 ms pause, frmmain.ListView1 is emptied and this form closes. Any error
            ' in these steps ends the method silently at exit_err.
            frmmain.ListView1.Clear()
            Me.Close()
        End If
exit_err:
    End Sub

    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(22) As Byte
        Dim vval_qr As Integer
        ' Nothing is built or sent unless the user confirms the clear.
        vval_qr = MsgBox("您确定要清零吗", vbYesNo, "提示")
        If vval_qr = vbYes Then
            ToSendBuffer(0) = select_addr_value
            ' Byte 1 is &H10. Bytes 2-3 give register &H0037, bytes 4-5 a count of 8, and byte 6 a
            ' byte count of 16, which matches the 16 zero data bytes at positions 7 to 22.
            ToSendBuffer(1) = &H10
            ToSendBuffer(2) = &H0
            ToSendBuffer(3) = &H37
            ToSendBuffer(4) = &H0
            ToSendBuffer(5) = &H8
            ToSendBuffer(6) = &H10
            ToSendBuffer(7) = &H0
            ToSendBuffer(8) = &H0
            ToSendBuffer(9) = &H0
            ToSendBuffer(10) = &H0
            ToSendBuffer(11) = &H0
            ToSendBuffer(12) = &H0
            ToSendBuffer(13) = &H0
            ToSendBuffer(14) = &H0
            ToSendBuffer(15) = &H0
            ToSendBuffer(16) = &H0
            ToSendBuffer(17) = &H0
            ToSendBuffer(18) = &H0
            ToSendBuffer(19) = &H0
            ToSendBuffer(20) = &H0
            ToSendBuffer(21) = &H0
            ToSendBuffer(22) = &H0
            crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
            ' CRC16 covers bytes 0 to 22. The array then grows to 25 bytes so the CRC fits at 23
            ' (low) and 24 (high), and all 25 bytes are written.
            ReDim Preserve ToSendBuffer(24) '重新定向数组的大小
            ToSendBuffer(23) = (crc) Mod 256 'crc
            ToSendBuffer(24) = (crc) \ 256
            SerialPort1.Write(ToSendBuffer, 0, 25)
        End If
exit_err:
    End Sub

    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(5) As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &H5A           '功能码
        ToSendBuffer(2) = &HC8           '功能码
        ' Bytes 3 to 5 all carry &H18 here, unlike the zero-filled tails of the other short
        ' frames.
        ToSendBuffer(3) = &H18               '功能码
        ToSendBuffer(4) = &H18               '功能码
        ToSendBuffer(5) = &H18               '功能码
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ToSendBuffer(6) = (crc) Mod 256  'crc
        ToSendBuffer(7) = (crc) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 8)
exit_err:
    End Sub

    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(5) As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &H5A           '功能码
        ToSendBuffer(2) = &HCD           '功能码
        ToSendBuffer(3) = &H0               '功能码
        ToSendBuffer(4) = &H0               '功能码
        ' The gain5 and gain0 frames differ only in byte 5: 1 here, 0 in the other.
        ToSendBuffer(5) = &H1               '功能码
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ToSendBuffer(6) = (crc) Mod 256  'crc
        ToSendBuffer(7) = (crc) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 8)
exit_err:
    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(5) As Byte
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &H5A           '功能码
        ToSendBuffer(2) = &HCD           '功能码
        ToSendBuffer(3) = &H0               '功能码
        ToSendBuffer(4) = &H0               '功能码
        ToSendBuffer(5) = &H0               '功能码
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(7) '重新定向数组的大小
        ToSendBuffer(6) = (crc) Mod 256  'crc
        ToSendBuffer(7) = (crc) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 8)
exit_err:
    End Sub


    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        ' Moves the caret to the end and scrolls to it after every text change, so the newest
        ' received text stays visible.
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The six harmonic selectors each store a base register in harm_reg, spaced &H40 apart: va
        ' &H100, vb &H140, vc &H180, ia &H200, ib &H240, ic &H280.
        harm_reg = &H140
    End Sub

    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H100
    End Sub

    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H180
    End Sub

    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H200
    End Sub

    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H240
    End Sub

    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H280
    End Sub

    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        ' flay_display_static is 0 for the jt options and 1 for the dt options. Each handler sets
        ' the value on both check and uncheck, so the last event raised decides it.
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_dt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_jt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_VA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range.Click
        On Error GoTo exit_err
        Dim crc As Integer, revalue As Integer, ToSendBuffer(10) As Byte, iv As Integer, vv As Integer
        ' The second character of select_produce_name decides which boxes feed the two range
        ' words. "U" uses the voltage box for both, "I" uses the current box for both, and "P" or
        ' "H" use one of each. Any other character leaves both words at 0.
        If Mid(select_produce_name, 2, 1) = "U" Then
            vv = Val(TextBox_vrange.Text)
            iv = Val(TextBox_vrange.Text)
        ElseIf Mid(select_produce_name, 2, 1) = "I" Then
            vv = Val(TextBox_irange.Text)
            iv = Val(TextBox_irange.Text)
        ElseIf Mid(select_produce_name, 2, 1) = "P" Then
            vv = Val(TextBox_vrange.Text)
            iv = Val(TextBox_irange.Text)
        ElseIf Mid(select_produce_name, 2, 1) = "H" Then
            vv = Val(TextBox_vrange.Text)
            iv = Val(TextBox_irange.Text)
        End If
        ToSendBuffer(0) = select_addr_value '起始位
        ToSendBuffer(1) = &H10           '功能码
        ToSendBuffer(2) = &H0           '功能码
        ToSendBuffer(3) = &H53           '功能码
        ToSendBuffer(4) = &H0           '功能码
        ToSendBuffer(5) = &H2           '功能码
        ToSendBuffer(6) = &H4           '功能码
        ' The range words are written high byte first. For example, vv = 380 gives 380 \ 256 = 1
        ' and 380 Mod 256 = 124 (&H7C). A value that is negative or above 65535 overflows a byte
        ' here and jumps silently to exit_err.
        ToSendBuffer(7) = (vv \ 256)
        ToSendBuffer(8) = (vv Mod 256)
        ToSendBuffer(9) = (iv \ 256)
        ToSendBuffer(10) = (iv Mod 256)
        crc = CRC16(ToSendBuffer, UBound(ToSendBuffer)) '计算crc
        ReDim Preserve ToSendBuffer(12) '重新定向数组的大小
        ' The two data words go high byte first, but the CRC goes low byte first, the same order
        ' as every other frame in this form. The complete frame is 13 bytes.
        ToSendBuffer(11) = (crc) Mod 256 'crc
        ToSendBuffer(12) = (crc) \ 256
        SerialPort1.Write(ToSendBuffer, 0, 13)
exit_err:
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_PC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vi13.TextChanged

    End Sub


    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_vi24.Click

    End Sub

    Private Sub RadioButton_PB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
