' Handles the calibration, statistics and device-command controls of the meter form. Most buttons
' build a six-byte frame, append a CRC16 low byte then high byte, and write the eight bytes to
' SerialPort1. The frame holds the station address, 0x5A, a command byte, two data bytes and a
' state byte. The energy-clear button writes a longer 25-byte frame in the same way. The max, min,
' average and sum fields for each measured quantity, plus calt_count, are shared form state that
' two handlers reset to the same starting values. The radio-button handlers only set a caption and
' the form fields harm_reg and flay_display_static.
Imports System.Threading


Partial Public Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

#Region "变量定义"

#End Region
    ''' <summary>
    ''' Sends a manual calibration frame whose command byte comes from the checked measurement
    ''' option, after checking the matching PF_array reading for the phase options. Any runtime
    ''' error jumps to L1 and returns with no message, including a Write on a closed SerialPort.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo L1
        Dim cal_state As Byte
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte
        Dim harm(3) As Double

        ' Phase calibration needs the phase-A reading (PF_array(0)) or the phase-C reading
        ' (PF_array(2)) to lie in 4900..5100 inclusive. For example, 5100 passes, while 5101 shows
        ' the prompt and exits before anything is sent.
        If RadioButton_PHA.Checked = True Or RadioButton_PHC.Checked = True Then
            If RadioButton_PHA.Checked = True Then
                If PF_array(0) < 4900 Or PF_array(0) > 5100 Then
                    MsgBox("请确保相A相位校准在60°或者0.5L", MsgBoxStyle.YesNo Xor MsgBoxStyle.AbortRetryIgnore, "提示")
                    Exit Sub
                End If
            ElseIf RadioButton_PHC.Checked = True Then
                If PF_array(2) < 4900 Or PF_array(2) > 5100 Then
                    MsgBox("请确保C相相位校准在60°或者0.5L", MsgBoxStyle.YesNo Xor MsgBoxStyle.AbortRetryIgnore, "提示")
                    Exit Sub
                End If
            End If
        End If


        ' hand_i_over is a form field, not a local, so if none of these options is checked it
        ' keeps the byte from the previous call. cal_state is 0 on every branch, so byte 5 is
        ' always 0 here.
        cal_state = 0
        If RadioButton_VA.Checked = True Then       'A相电压校准
            hand_i_over = &HC2
        ElseIf RadioButton_VC.Checked = True Then   'C相电压校准
            hand_i_over = &HC6
        ElseIf RadioButton_IA.Checked = True Then   'A相电流校准
            hand_i_over = &HC3
        ElseIf RadioButton_IC.Checked = True Then   'C相电流校准
            hand_i_over = &HC7
        ElseIf RadioButton_PA.Checked = True Then
            hand_i_over = &HC8
        ElseIf RadioButton_PA.Checked = True Then   'A相功率校准(此时备用功率）
            hand_i_over = &HC8
        ElseIf RadioButton_PC.Checked = True Then   'C相功率校准(此时备用无功）
            hand_i_over = &HCA
        ElseIf RadioButton_PHA.Checked = True Then    'AB相位校准
            hand_i_over = &HCC
            cal_state = 0
        ElseIf RadioButton_PHC.Checked = True Then    'CB相位校准
            hand_i_over = &HCE
            cal_state = 0
        End If

        ' The frame holds the address, the fixed 0x5A, the command byte, two zero data bytes and
        ' the state byte.
        send_dat(0) = select_addr_value
        send_dat(1) = &H5A
        send_dat(2) = hand_i_over
        send_dat(3) = 0
        send_dat(4) = 0
        send_dat(5) = cal_state

        ' CRC16 receives the array and UBound (5), and the result is appended low byte first. For
        ' example, 4660 (0x1234) gives 4660 Mod 256 = 0x34 at index 6 and 4660 \ 256 = 0x12 at
        ' index 7. ReDim Preserve keeps bytes 0–5 while growing the array to eight.
        crc_dat = CRC16(send_dat, UBound(send_dat))    'CRC校验
        ReDim Preserve send_dat(7)
        send_dat(6) = crc_dat Mod 256
        send_dat(7) = crc_dat \ 256
        SerialPort1.Write(send_dat, 0, 8)
        Exit Sub
L1:

    End Sub

    ''' <summary>
    ''' Only digits and backspace (Chr(8)) reach the box; every other typed key is swallowed by
    ''' setting Handled.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checking locks the sample count into calt_all_count and disables the text box; unchecking
    ''' re-enables the box and restores 100. Either way, all running statistics and calt_count
    ''' restart.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim aaaa As Int32

        If CheckBox_en_calt_count.Checked() = True Then   '使能
            ' Val reads the leading digits, and the count must be 10..30000 inclusive. Empty text
            ' gives 0 and 30001 is too large; both fall back to 10 with a prompt.
            aaaa = Val(TextBox_calt_count.Text)
            If aaaa > 9 And aaaa < 30001 Then
                calt_all_count = aaaa
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.YesNo Xor MsgBoxStyle.AbortRetryIgnore, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        ' Each min starts high and each max at zero or a negative bound, so any reading inside
        ' those bounds is below the starting min and above the starting max. Sums and averages
        ' restart at 0.
        max_ia_value = 0
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = 0
        max_ib_value = 0
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = 0
        max_ic_value = 0
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = 0
        max_va_value = 0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = 0
        max_vb_value = 0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = 0
        max_vc_value = 0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -&H7FFF
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = 0
        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = 0
        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = 0
        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = 0
        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = 0

        ' The total p and s bounds and max_q start at ±&H4FFF6, wider than the per-phase ±&H7FFF.
        ' The frequency min starts at &H7A120.
        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -&H4FFF6
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = 0
        max_s_value = 0
        min_s_value = &H4FFF6
        avg_s_value = 0
        all_s_value = 0
        ' Power-factor bounds start at ±10000 here but at ±20000 in the clear-zero handler.
        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0
        max_f_value = 0
        min_f_value = &H7A120
        avg_f_value = 0
        all_f_value = 0
        calt_count = 0
    End Sub

    ''' <summary>
    ''' Zeroes every statistics text box and resets the same accumulators as the sample-count
    ''' checkbox handler, so the display and the stored state start over together.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        TextBox_maxia.Text = 0
        TextBox_minia.Text = 0
        TextBox_avgia.Text = 0
        TextBox_maxic.Text = 0
        TextBox_minic.Text = 0
        TextBox_avgic.Text = 0
        TextBox_maxva.Text = 0
        TextBox_minva.Text = 0
        TextBox_avgva.Text = 0
        TextBox_maxvc.Text = 0
        TextBox_minvc.Text = 0
        TextBox_avgvc.Text = 0

        TextBox_maxpa.Text = 0
        TextBox_minpa.Text = 0
        TextBox_avgpa.Text = 0
        TextBox_maxpc.Text = 0
        TextBox_minpc.Text = 0
        TextBox_avgpc.Text = 0

        TextBox_maxqa.Text = 0
        TextBox_minqa.Text = 0
        TextBox_avgqa.Text = 0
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

        max_ia_value = 0
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = 0
        max_ib_value = 0
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = 0
        max_ic_value = 0
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = 0
        max_va_value = 0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = 0
        max_vb_value = 0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = 0
        max_vc_value = 0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -&H7FFF

        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = 0
        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = 0
        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = 0
        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = 0
        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -&H4FFF6
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = 0
        max_s_value = 0
        min_s_value = &H4FFF6
        avg_s_value = 0
        all_s_value = 0
        max_pf_value = -20000
        min_pf_value = 20000
        avg_pf_value = 0
        all_pf_value = 0
        max_f_value = 0
        min_f_value = &H7A120
        avg_f_value = 0
        all_f_value = 0
        calt_count = 0

    End Sub

    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        ' Timer1 is stopped, then a 100 ms pause blocks the UI and pending messages are pumped.
        ' This way no timer tick runs while the counters and their boxes are zeroed, and the timer
        ' restarts afterwards.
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

    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim SavedialogObj As New SaveFileDialog

        SavedialogObj.DefaultExt = "*.txt"
        SavedialogObj.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        ' The file is written only when the user confirms with a non-empty path; PlainText saves
        ' the text without RichTextBox formatting.
        If (SavedialogObj.ShowDialog = Windows.Forms.DialogResult.OK) And (SavedialogObj.FileName.Length > 0) Then
            RichTextBox_receive.SaveFile(SavedialogObj.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click

        ' The open or closed state is kept only in the button caption, so these two strings must
        ' match the captions exactly; any other caption makes the click do nothing.
        If Button_display_receive.Text = "显示接收区" Then

            Button_display_receive.Text = "关闭接收区"
            ' Opening sets flay_receive_arer to 55, grows the form to 543×308 with a 274-high tab
            ' control, and resets the send and receive counters and the receive box.
            flay_receive_arer = 55
            Me.Width = 543
            TabControl1.Height = 274
            Me.Height = 308
            send_data_count = 0
            receive_data_count = 0

            RichTextBox_receive.Text = "" '清空接收区发送区
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            Button_save_receive.Enabled = True
        ElseIf Button_display_receive.Text = "关闭接收区" Then

            Button_display_receive.Text = "显示接收区"
            ' Closing sets the flag back to 0, shrinks the form to 543×137 and disables saving.
            flay_receive_arer = 0
            Me.Width = 543
            TabControl1.Height = 114
            Me.Height = 137
            Button_save_receive.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Sends the combined phase-calibration frame only when PF_ALL is strictly between 4900 and
    ''' 5100 (4901..5099), which is narrower than the inclusive per-phase check in
    ''' Button_hand_cal_Click. Errors exit silently at L0.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte

        If PF_ALL > 4900 And PF_ALL < 5100 Then     '相位校准  目前只支持AB\CB相
            send_dat(0) = select_addr_value
            send_dat(1) = &H5A
            send_dat(2) = &HCB
            send_dat(3) = 0
            send_dat(4) = 0
            send_dat(5) = 0


            crc_dat = CRC16(send_dat, UBound(send_dat))
            ReDim Preserve send_dat(7)
            send_dat(6) = crc_dat Mod 256
            send_dat(7) = crc_dat \ 256
            SerialPort1.Write(send_dat, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.YesNo Xor MsgBoxStyle.AbortRetryIgnore, "提示")
        End If

        Exit Sub
L0:
    End Sub

    ''' <summary>
    ''' Sends command 0xCF with zero data. Errors are shown in a message box, but the repeated calls
    ''' in Button_init_Click cannot tell whether any frame was written.
    ''' </summary>
    Sub send_init_progarm()
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte


        send_dat(0) = select_addr_value
        send_dat(1) = &H5A
        send_dat(2) = &HCF
        send_dat(3) = 0
        send_dat(4) = 0
        send_dat(5) = 0

        crc_dat = CRC16(send_dat, UBound(send_dat))
        ReDim Preserve send_dat(7)
        send_dat(6) = crc_dat Mod 256
        send_dat(7) = crc_dat \ 256
        SerialPort1.Write(send_dat, 0, 8)

        Exit Sub
L0:
        MsgBox("发送失败：" & Err.Description, MsgBoxStyle.OkOnly, "提示")
    End Sub

    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte
        Dim k As Byte
        Dim mes_di As Byte
        ' Only a Yes answer proceeds. The send_init_progarm frame is then sent five times (k = 0
        ' to 4), 100 ms apart, with DoEvents between sends so the form keeps repainting during the
        ' roughly half-second loop.
        mes_di = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If mes_di = vbYes Then
            For k = 0 To 4
                send_init_progarm()
                Thread.Sleep(100)
                Application.DoEvents()
            Next k
        End If
        Exit Sub
L0:

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends a 25-byte clear frame. Unlike most senders here, a failure
    ''' is reported in a message box.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(22) As Byte
        Dim mes_di As Int32

        mes_di = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If mes_di = vbYes Then
            ' The layout is the address, function byte 0x10, a two-byte start value 0x001B, a
            ' two-byte count of 8, a byte count of 16 (8 × 2) and sixteen zero bytes at indexes
            ' 7–22.
            send_dat(0) = select_addr_value
            send_dat(1) = &H10
            send_dat(2) = 0
            send_dat(3) = &H1B
            send_dat(4) = 0
            send_dat(5) = &H8
            send_dat(6) = &H10
            send_dat(7) = &H0
            send_dat(8) = &H0
            send_dat(9) = &H0
            send_dat(10) = &H0
            send_dat(11) = &H0
            send_dat(12) = &H0
            send_dat(13) = &H0
            send_dat(14) = &H0
            send_dat(15) = &H0
            send_dat(16) = &H0
            send_dat(17) = &H0
            send_dat(18) = &H0
            send_dat(19) = &H0
            send_dat(20) = &H0
            send_dat(21) = &H0
            send_dat(22) = &H0
            ' UBound is 22 here, so CRC16 gets 22; the array then grows to 25 bytes and all 25 are
            ' written.
            crc_dat = CRC16(send_dat, UBound(send_dat))
            ReDim Preserve send_dat(24)
            send_dat(23) = crc_dat Mod 256
            send_dat(24) = crc_dat \ 256
            SerialPort1.Write(send_dat, 0, 25)
        End If
        Exit Sub
L0:
        MsgBox("发送失败：" & Err.Description, MsgBoxStyle.OkOnly, "提示")

    End Sub

    ''' <summary>
    ''' Sends an eight-byte frame with 0x18 in all three data bytes; errors exit silently at L0.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte

        send_dat(0) = select_addr_value
        send_dat(1) = &H5A
        send_dat(2) = &HC8
        send_dat(3) = &H18
        send_dat(4) = &H18
        send_dat(5) = &H18

        crc_dat = CRC16(send_dat, UBound(send_dat))
        ReDim Preserve send_dat(7)
        send_dat(6) = crc_dat Mod 256
        send_dat(7) = crc_dat \ 256
        SerialPort1.Write(send_dat, 0, 8)

        Exit Sub
L0:

    End Sub

    ''' <summary>
    ''' Differs from Button_gain0_Click only in the state byte (1 here, 0 there); both use command
    ''' byte 0xCD and exit silently on error.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte

        send_dat(0) = select_addr_value
        send_dat(1) = &H5A
        send_dat(2) = &HCD
        send_dat(3) = 0
        send_dat(4) = 0
        send_dat(5) = 1

        crc_dat = CRC16(send_dat, UBound(send_dat))
        ReDim Preserve send_dat(7)
        send_dat(6) = crc_dat Mod 256
        send_dat(7) = crc_dat \ 256
        SerialPort1.Write(send_dat, 0, 8)

        Exit Sub
L0:

    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo L0
        Dim crc_dat As Int32
        Dim send_dat(5) As Byte

        send_dat(0) = select_addr_value
        send_dat(1) = &H5A
        send_dat(2) = &HCD
        send_dat(3) = 0
        send_dat(4) = 0
        send_dat(5) = 0

        crc_dat = CRC16(send_dat, UBound(send_dat))
        ReDim Preserve send_dat(7)
        send_dat(6) = crc_dat Mod 256
        send_dat(7) = crc_dat \ 256
        SerialPort1.Write(send_dat, 0, 8)

        Exit Sub
L0:

    End Sub

    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length '设置文本光标放到最后
        RichTextBox_receive.ScrollToCaret() 'RichTextBox滚动到光标处.
    End Sub

    ''' <summary>
    ''' Each harmonic option sets the group caption and a base value in harm_reg, and the bases step
    ''' by 0x40 (0x100, 0x140, 0x180, 0x200, 0x240, 0x280). The handlers do not test Checked, so
    ''' they also run when their button is cleared, and harm_reg holds whichever handler ran last.
    ''' </summary>
    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox_har.Text = "AB线电压谐波分量（%）"
        harm_reg = &H140
    End Sub

    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harva.CheckedChanged
        GroupBox_har.Text = "AB线电压谐波分量（%）"
        harm_reg = &H100
    End Sub

    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harvc.CheckedChanged
        GroupBox_har.Text = "CA线电压谐波分量（%）"
        harm_reg = &H180
    End Sub

    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_haria.CheckedChanged
        GroupBox_har.Text = "A相电流谐波分量（%）"
        harm_reg = &H200
    End Sub

    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox_har.Text = "B相电流谐波分量（%）"
        harm_reg = &H240
    End Sub

    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_haric.CheckedChanged
        GroupBox_har.Text = "C相电流谐波分量（%）"
        harm_reg = &H280
    End Sub

    ''' <summary>
    ''' Three pairs of options share flay_display_static: each jt button sets it to 0 and each dt
    ''' button sets it to 1. Checked is not tested, so the flag holds whichever handler ran last.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged

        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged

        flay_display_static = 1
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt2.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt2.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_dt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt3.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_jt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt3.CheckedChanged
        flay_display_static = 0
    End Sub

End Class
