' Handles button actions on the AP32 form that reset the displayed statistics and counters, manage
' the receive text area, and send fixed command frames to a device over SerialPort1. Each command
' frame starts with select_addr_value, is run through CRC16, and gets the 16-bit result appended
' low byte first before being written to the port. The statistics reset clears both the text boxes
' and the form-level max, min, avg and all fields plus calt_count, so the fields and the displays
' start over together. Every sender traps errors with On Error GoTo; some show Err.Description in
' a message box, others end silently.
Imports System.Threading
Imports System.IO.Ports

Partial Public Class AP32
    Inherits System.Windows.Forms.Form

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        ' Text is assigned the Integer 0, which VB converts to the string "0"; every quantity has
        ' a max, min and avg box cleared in this same pattern.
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

        ' The stored extremes start inverted rather than at zero: minimums are set to the top of
        ' their range and maximums to the bottom. The ia to vc, s and f sets start their maximum
        ' at 0, while the pa to qc, p, q and pf sets start it at a negative value. Several p, q
        ' and s bounds are scaled by 10, e.g. 32767 * 10 = 327670.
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
        max_p_value = -32767 * 10
        min_p_value = 32767 * 10
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -32767 * 10
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0
        max_s_value = 0
        min_s_value = 32767 * 10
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
        ' calt_count is cleared along with the all_* fields, so the counter and the sums restart
        ' together.
        calt_count = 0

    End Sub
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        ' Timer1 is switched off first, and the thread then sleeps 100 ms while DoEvents flushes
        ' queued messages. This keeps any Tick event from running while the counters and their
        ' boxes are zeroed. The timer is switched back on at the end.
        Timer1.Enabled = False
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim SaveFile As New SaveFileDialog
        SaveFile.DefaultExt = "*.txt"
        SaveFile.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        ' And evaluates both operands. The file is written only when the dialog returns OK and a
        ' name was given.
        If SaveFile.ShowDialog = Windows.Forms.DialogResult.OK And SaveFile.FileName.Length > 0 Then
            ' PlainText saves only the characters, without RTF formatting.
            RichTextBox_receive.SaveFile(SaveFile.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub
    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        ' The button caption doubles as the on/off state: it is compared against the two captions,
        ' and each branch swaps it to the other. Opening the area enlarges the form to 543 x 308
        ' with the tab control 274 high, sets flay_receive_arer to &H37 and restarts the counts
        ' and the receive text. Closing shrinks the form to 543 x 137, sets the flag to 0 and
        ' disables saving.
        If (Button_display_receive.Text = "显示接收区") Then
            Button_display_receive.Text = "关闭接收区"
            flay_receive_arer = &H37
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
        ElseIf (Button_display_receive.Text = "关闭接收区") Then
            Button_display_receive.Text = "显示接收区"
            flay_receive_arer = &H0
            Me.Width = 543
            TabControl1.Height = 114
            Me.Height = 137
            Button_save_receive.Enabled = False
        End If
    End Sub
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        Dim ADDR_TO_SEND(5) As Byte
        Dim cls_crc_out As Integer
        ' Any error in this sub jumps to errexit and ends it with a message and no frame sent. Writing
        ' while the serial port is not open is one such error.
        On Error GoTo errexit
        ' The frame is sent only while PF_ALL lies strictly between 4900 and 5100. At exactly 4900
        ' or 5100, or outside that range, a prompt is shown and nothing is written.
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            ADDR_TO_SEND(0) = select_addr_value
            ADDR_TO_SEND(1) = &H5A
            ADDR_TO_SEND(2) = &HCB
            ADDR_TO_SEND(3) = 0
            ADDR_TO_SEND(4) = 0
            ADDR_TO_SEND(5) = 0
            ' CRC16 gets the array and UBound, which is 5 here, before the array grows, so the two
            ' checksum slots are not part of its input.
            cls_crc_out = CRC16(ADDR_TO_SEND, UBound(ADDR_TO_SEND))

            ' ReDim Preserve keeps bytes 0 to 5 and adds slots 6 and 7. Example: a CRC of 4660
            ' (&H1234) gives 4660 Mod 256 = 52 (&H34) in byte 6 and 4660 \ 256 = 18 (&H12) in byte
            ' 7.
            ReDim Preserve ADDR_TO_SEND(7)
            ADDR_TO_SEND(6) = cls_crc_out Mod 256 '小于256的数与256取余还是本身没变，因为比256小嘛，低位在前
            ADDR_TO_SEND(7) = cls_crc_out \ 256  '大于256的数与256取余则为该数-前面256的累加 高位在后
            ' Writes all 8 bytes. If the port is closed, Write raises an error that lands in
            ' errexit.
            SerialPort1.Write(ADDR_TO_SEND, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示") '可选择的按钮：系统定义了一些列常用按钮的组合
        End If
        Exit Sub
errexit:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub
    ''' <summary>
    ''' Builds and sends one 8-byte frame with command byte &amp;HCC and zero data bytes. It uses
    ''' the same layout as the phase command but has no precondition. Its own handler shows
    ''' Err.Description, so a caller never sees an error from it.
    ''' </summary>
    Sub send_init_progarm()
        Dim ADDR_TO_SEND(5) As Byte

        Dim cls_crc_out As Integer
        On Error GoTo errexit

        ADDR_TO_SEND(0) = select_addr_value
        ADDR_TO_SEND(1) = &H5A
        ADDR_TO_SEND(2) = &HCC
        ADDR_TO_SEND(3) = 0
        ADDR_TO_SEND(4) = 0
        ADDR_TO_SEND(5) = 0
        cls_crc_out = CRC16(ADDR_TO_SEND, UBound(ADDR_TO_SEND))

        ReDim Preserve ADDR_TO_SEND(7)
        ADDR_TO_SEND(6) = cls_crc_out Mod 256 '小于256的数与256取余还是本身没变，因为比256小嘛，低位在前
        ADDR_TO_SEND(7) = cls_crc_out \ 256  '大于256的数与256取余则为该数-前面256的累加 高位在后
        SerialPort1.Write(ADDR_TO_SEND, 0, 8)
        Exit Sub
errexit:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo errexit
        Dim output As Byte
        Dim CntI As Byte
        Dim ADDR_TO_SEND(5) As Byte
        ' Nothing is sent unless the user answers Yes.
        output = MsgBox("兄弟你确定产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If output = vbYes Then
            CntI = 0
            ' CntI counts from 1 to 5 and the loop stops once it exceeds 4, so the frame goes out
            ' five times, 100 ms apart. DoEvents keeps the form responsive between sends. A send
            ' failure raises a message box from send_init_progarm on each pass rather than
            ' reaching errexit here.
            Do
                Call send_init_progarm()
                CntI = CntI + 1
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            Loop Until CntI > 4
        End If

        Exit Sub


errexit:
    End Sub

    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click
        On Error GoTo errexit
        Dim cls_crc_out As Integer
        Dim output As Integer
        ' The body is 23 bytes (indices 0 to 22). With the CRC appended it becomes 25, the count
        ' passed to Write.
        Dim ADDR_TO_SEND(22) As Byte
        output = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        ' The frame is built and sent only after the user confirms with Yes.
        If output = vbYes Then
            ' After the address and &H10 come two byte pairs, &H0010 and &H0008. Byte 6 then holds
            ' &H10 = 16, which matches the 16 zero bytes at indices 7 to 22.
            ADDR_TO_SEND(0) = select_addr_value
            ADDR_TO_SEND(1) = &H10
            ADDR_TO_SEND(2) = &H0
            ADDR_TO_SEND(3) = &H10
            ADDR_TO_SEND(4) = &H0
            ADDR_TO_SEND(5) = &H8
            ADDR_TO_SEND(6) = &H10
            ADDR_TO_SEND(7) = &H0
            ADDR_TO_SEND(8) = &H0
            ADDR_TO_SEND(9) = &H0
            ADDR_TO_SEND(10) = &H0
            ADDR_TO_SEND(11) = &H0
            ADDR_TO_SEND(12) = &H0
            ADDR_TO_SEND(13) = &H0
            ADDR_TO_SEND(14) = &H0
            ADDR_TO_SEND(15) = &H0
            ADDR_TO_SEND(16) = &H0
            ADDR_TO_SEND(17) = &H0
            ADDR_TO_SEND(18) = &H0
            ADDR_TO_SEND(19) = &H0
            ADDR_TO_SEND(20) = &H0
            ADDR_TO_SEND(21) = &H0
            ADDR_TO_SEND(22) = &H0

            cls_crc_out = CRC16(ADDR_TO_SEND, UBound(ADDR_TO_SEND))

            ReDim Preserve ADDR_TO_SEND(24)
            ADDR_TO_SEND(23) = cls_crc_out Mod 256 '小于256的数与256取余还是本身没变，因为比256小嘛，低位在前
            ADDR_TO_SEND(24) = cls_crc_out \ 256  '大于256的数与256取余则为该数-前面256的累加 高位在后
            SerialPort1.Write(ADDR_TO_SEND, 0, 25)
        End If
        Exit Sub
errexit:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init_energy.Click
        ' Uses the same 8-byte layout with command byte &HC8 and three data bytes of &H18, sent
        ' without confirmation. errexit is empty, so any error ends the sub with no message.
        Dim ADDR_TO_SEND(5) As Byte
        Dim cls_crc_out As Integer
        On Error GoTo errexit

        ADDR_TO_SEND(0) = select_addr_value
        ADDR_TO_SEND(1) = &H5A
        ADDR_TO_SEND(2) = &HC8
        ADDR_TO_SEND(3) = &H18
        ADDR_TO_SEND(4) = &H18
        ADDR_TO_SEND(5) = &H18
        cls_crc_out = CRC16(ADDR_TO_SEND, UBound(ADDR_TO_SEND))

        ReDim Preserve ADDR_TO_SEND(7)
        ADDR_TO_SEND(6) = cls_crc_out Mod 256 '小于256的数与256取余还是本身没变，因为比256小嘛，低位在前
        ADDR_TO_SEND(7) = cls_crc_out \ 256  '大于256的数与256取余则为该数-前面256的累加 高位在后
        SerialPort1.Write(ADDR_TO_SEND, 0, 8)
        Exit Sub
errexit:
    End Sub
    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Sends the &amp;HCD command with last data byte 1. Button_gain0_Click sends the same frame
    ''' with 0, so only byte 5 and therefore the CRC differ. Errors end silently.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ADDR_TO_SEND(5) As Byte
        Dim cls_crc_out As Integer
        On Error GoTo errexit

        ADDR_TO_SEND(0) = select_addr_value
        ADDR_TO_SEND(1) = &H5A
        ADDR_TO_SEND(2) = &HCD
        ADDR_TO_SEND(3) = 0
        ADDR_TO_SEND(4) = 0
        ADDR_TO_SEND(5) = 1
        cls_crc_out = CRC16(ADDR_TO_SEND, UBound(ADDR_TO_SEND))

        ReDim Preserve ADDR_TO_SEND(7)
        ADDR_TO_SEND(6) = cls_crc_out Mod 256 '小于256的数与256取余还是本身没变，因为比256小嘛，低位在前
        ADDR_TO_SEND(7) = cls_crc_out \ 256  '大于256的数与256取余则为该数-前面256的累加 高位在后
        SerialPort1.Write(ADDR_TO_SEND, 0, 8)
        Exit Sub
errexit:
    End Sub
    ''' <summary>
    ''' Counterpart of Button_gain5_Click with data byte 0.
    ''' </summary>
    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ADDR_TO_SEND(5) As Byte
        Dim cls_crc_out As Integer
        On Error GoTo errexit

        ADDR_TO_SEND(0) = select_addr_value
        ADDR_TO_SEND(1) = &H5A
        ADDR_TO_SEND(2) = &HCD
        ADDR_TO_SEND(3) = 0
        ADDR_TO_SEND(4) = 0
        ADDR_TO_SEND(5) = 0
        cls_crc_out = CRC16(ADDR_TO_SEND, UBound(ADDR_TO_SEND))

        ReDim Preserve ADDR_TO_SEND(7)
        ADDR_TO_SEND(6) = cls_crc_out Mod 256 '小于256的数与256取余还是本身没变，因为比256小嘛，低位在前
        ADDR_TO_SEND(7) = cls_crc_out \ 256  '大于256的数与256取余则为该数-前面256的累加 高位在后
        SerialPort1.Write(ADDR_TO_SEND, 0, 8)
        Exit Sub
errexit:
    End Sub
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        '设定当前插入符号位置为文本的最后，主要用于滚动条能一直显示在最下端
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    Private Sub RadioButton_VC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_VC.CheckedChanged

    End Sub

End Class
