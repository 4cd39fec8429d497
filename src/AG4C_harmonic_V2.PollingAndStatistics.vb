' Polls a meter over SerialPort1 on each Timer1 tick and sends one-off command frames from the
' form's buttons. Every frame is built the same way: the station address select_addr_value, a
' function byte, four payload bytes, then the CRC16 result appended low byte first. The frame sent
' on each tick depends on flay_receive_static. The tick keeps send_data_count and compares it with
' receive_data_count, which the form shares with its receive handling, to show an error count. The
' statistics handlers reset the running max, min, average and sum fields for each quantity, and
' the receive-area toggle sets flay_receive_arer, which decides whether sent frames are logged.
Imports System
Imports System.IO.Ports
Imports System.Threading.Thread
Imports System.Math
Partial Public Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per Timer1 interval (200 ms unless CheckBox_sendtime sets another) and writes at
    ''' most one request. Any runtime error, such as writing to a closed port, jumps to err1 and
    ''' ends the tick without a message.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim crc_value As Integer
        Dim send_data(5) As Byte


        On Error GoTo err1
        ' While flay_display_static is 1, every tick blanks the reading boxes of both phase sets,
        ' the pt100 boxes and all harmonic boxes before the next request goes out.
        If flay_display_static = 1 Then
            TextBox_VA.Text = ""
            TextBox_VB.Text = ""
            TextBox_VC.Text = ""
            TextBox_IA.Text = ""
            TextBox_IB.Text = ""
            TextBox_IC.Text = ""
            TextBox_PA.Text = ""
            TextBox_PB.Text = ""
            TextBox_PC.Text = ""
            TextBox_QA.Text = ""
            TextBox_QB.Text = ""
            TextBox_QC.Text = ""
            TextBox_SA.Text = ""
            TextBox_SB.Text = ""
            TextBox_SC.Text = ""
            TextBox_PFA.Text = ""
            TextBox_PFB.Text = ""
            TextBox_PFC.Text = ""
            TextBox_F.Text = ""
            TextBox_UAFKWH.Text = ""
            TextBox_UBFKWH.Text = ""
            TextBox_UCFKWH.Text = ""
            TextBox_UANKWH.Text = ""
            TextBox_UBNKWH.Text = ""
            TextBox_UCNKWH.Text = ""
            TextBox_pt100_1.Text = ""
            TextBox_pt100_2.Text = ""
            TextBox_VA2.Text = ""
            TextBox_VB2.Text = ""
            TextBox_VC2.Text = ""
            TextBox_IA2.Text = ""
            TextBox_IB2.Text = ""
            TextBox_IC2.Text = ""
            TextBox_PA2.Text = ""
            TextBox_PB2.Text = ""
            TextBox_PC2.Text = ""
            TextBox_QA2.Text = ""
            TextBox_QB2.Text = ""
            TextBox_QC2.Text = ""
            TextBox_SA2.Text = ""
            TextBox_SB2.Text = ""
            TextBox_SC2.Text = ""
            TextBox_PFA2.Text = ""
            TextBox_PFB2.Text = ""
            TextBox_PFC2.Text = ""
            TextBox_F2.Text = ""
            TextBox_UA2FKWH.Text = ""
            TextBox_UB2FKWH.Text = ""
            TextBox_UC2FKWH.Text = ""
            TextBox_UA2NKWH.Text = ""
            TextBox_UB2NKWH.Text = ""
            TextBox_UC2NKWH.Text = ""
            TextBox_pt100_1.Text = ""
            TextBox_pt100_2.Text = ""
            TextBox_PT100_11.Text = ""
            TextBox_PT100_22.Text = ""
            TextBox_har2.Text = ""
            TextBox_har3.Text = ""
            TextBox_har4.Text = ""
            TextBox_har5.Text = ""
            TextBox_har6.Text = ""
            TextBox_har7.Text = ""
            TextBox_har8.Text = ""
            TextBox_har9.Text = ""
            TextBox_har10.Text = ""
            TextBox_har11.Text = ""
            TextBox_har12.Text = ""
            TextBox_har13.Text = ""
            TextBox_har14.Text = ""
            TextBox_har15.Text = ""
            TextBox_har16.Text = ""
            TextBox_har17.Text = ""
            TextBox_har18.Text = ""
            TextBox_har19.Text = ""
            TextBox_har19.Text = ""
            TextBox_har20.Text = ""
            TextBox_har21.Text = ""
            TextBox_har22.Text = ""
            TextBox_har23.Text = ""
            TextBox_har24.Text = ""
            TextBox_har25.Text = ""
            TextBox_har26.Text = ""
            TextBox_har27.Text = ""
            TextBox_har28.Text = ""
            TextBox_har29.Text = ""
            TextBox_har30.Text = ""
            TextBox_har31.Text = ""
            TextBox_haraii.Text = ""
            TextBox_harodd.Text = ""
            TextBox_hareven.Text = ""
        End If
        ' flay_receive_static 0 sends a Modbus-style read (function 3) of 45 registers (&H2D)
        ' starting at register 96 (&H0060). The payload holds the start register high then low,
        ' followed by the count high then low.
        If flay_receive_static = 0 Then


            send_data(0) = select_addr_value
            send_data(1) = 3
            send_data(2) = 0
            send_data(3) = &H60
            send_data(4) = 0
            send_data(5) = &H2D
            ' CRC16 gets the six-byte frame and its upper bound 5. It runs before ReDim Preserve
            ' grows the array to eight bytes, so the checksum covers only the six bytes the ReDim
            ' keeps. A CRC of &H1234 (4660) gives send_data(6) = 4660 Mod 256 = &H34 and
            ' send_data(7) = 4660 \ 256 = &H12.
            crc_value = CRC16(send_data, UBound(send_data))
            ReDim Preserve send_data(7)
            send_data(6) = crc_value Mod 256
            send_data(7) = crc_value \ 256
            SerialPort1.Write(send_data, 0, 8)
        ElseIf flay_receive_static = 2 Then
            ' State 2 reads 33 registers (&H21) starting at harm_reg, split into a high and a low
            ' byte. For example, harm_reg = 300 gives 300 \ 256 = 1 and 300 Mod 256 = 44.
            send_data(0) = select_addr_value
            send_data(1) = 3
            send_data(2) = harm_reg \ 256
            send_data(3) = harm_reg Mod 256
            send_data(4) = 0
            send_data(5) = &H21
            crc_value = CRC16(send_data, UBound(send_data))
            ReDim Preserve send_data(7)
            send_data(6) = crc_value Mod 256
            send_data(7) = crc_value \ 256
            SerialPort1.Write(send_data, 0, 8)
        ElseIf flay_receive_static = 3 Then
            ' State 3 reads 43 registers (&H2B) starting at register 141 (&H008D).
            send_data(0) = select_addr_value
            send_data(1) = 3
            send_data(2) = &H0
            send_data(3) = &H8D
            send_data(4) = 0
            send_data(5) = &H2B
            crc_value = CRC16(send_data, UBound(send_data))
            ReDim Preserve send_data(7)
            send_data(6) = crc_value Mod 256
            send_data(7) = crc_value \ 256
            SerialPort1.Write(send_data, 0, 8)
        End If
        ' The error box is updated before send_data_count is incremented, so it shows sent minus
        ' received for the frames before this one. The update is skipped when flay_receive_error
        ' holds &H58; this method itself only ever stores &H37 there.
        If flay_receive_error <> &H58 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If

        ' The counter rises on every tick, even when flay_receive_static matched none of 0, 2 or 3
        ' and nothing was written.
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        flay_receive_error = &H37
        ' Sent frames are logged only while tab 4 (通讯检验) is shown and the receive area is open.
        If TabControl1.SelectedIndex = 4 And flay_receive_arer = &H37 Then
            Dim str_hex As String = ""
            Dim b As Byte
            ' Each byte becomes two upper-case hex digits and a space, as in "01 03 00 60 00 2D "
            ' followed by the CRC bytes. The time fields have no zero padding, so 09:05:03 prints
            ' as 9:5:3.
            For Each b In send_data
                str_hex = str_hex & String.Format("{0:X2} ", b)

            Next

            RichTextBox_receive.Text = RichTextBox_receive.Text & "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str_hex & vbCrLf
        End If
err1:
    End Sub

    ''' <summary>
    ''' Lets through only digits, backspace (Chr(8)) and the decimal point. Setting Handled to True
    ''' swallows every other key.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as TextBox_vrange: digits, backspace and the decimal point.
    ''' </summary>
    Private Sub TextBox_irange_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This integer-only filter rejects the decimal point, unlike the two range boxes.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

  
    ''' <summary>
    ''' Sends one write-single-register frame (function 6) that stores &amp;H55AA in register 78
    ''' (&amp;H004E). A failed write lands on err1, which shows nothing.
    ''' </summary>
    Public Sub send_mima_progarm()
        Dim crc_value As Integer
        Dim send_data(5) As Byte

        On Error GoTo err1
        send_data(0) = select_addr_value
        send_data(1) = 6
        send_data(2) = &H0
        send_data(3) = &H4E
        send_data(4) = &H55
        send_data(5) = &HAA
        crc_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc_value Mod 256
        send_data(7) = crc_value \ 256
        SerialPort1.Write(send_data, 0, 8)
err1:
    End Sub
    ''' <summary>
    ''' Checking the box applies TextBox_sendtime as the timer period in milliseconds and locks the
    ''' box. Values outside 20 to 10000 fall back to 200, and Val returns 0 for text with no leading
    ''' number, so an empty box also ends at 200. Unchecking unlocks the box and restores 200.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        If CheckBox_sendtime.Checked Then
            Dim send_time As Integer
            send_time = Val(TextBox_sendtime.Text)
            If send_time > 19 And send_time < 10001 Then
                Timer1.Interval = send_time
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", vbYesNo + vbAbortRetryIgnore, "提示")
            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If
    End Sub

    ''' <summary>
    ''' Sends function byte &amp;HAE with sub-command &amp;HC0 and three zero bytes. Unlike the
    ''' timer tick, a failed write is reported in a message box.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click

        Dim crc_value As Integer
        Dim send_data(5) As Byte

        On Error GoTo err1
        send_data(0) = select_addr_value
        send_data(1) = &HAE
        send_data(2) = &HC0
        send_data(3) = &H0
        send_data(4) = &H0
        send_data(5) = &H0
        crc_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc_value Mod 256
        send_data(7) = crc_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
err1:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    ''' <summary>
    ''' Sends the same frame as Button_zero_Click but with sub-command &amp;HC1.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click

        Dim crc_value As Integer
        Dim send_data(5) As Byte

        On Error GoTo err1
        send_data(0) = select_addr_value
        send_data(1) = &HAE
        send_data(2) = &HC1
        send_data(3) = &H0
        send_data(4) = &H0
        send_data(5) = &H0
        crc_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc_value Mod 256
        send_data(7) = crc_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
err1:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub

    ''' <summary>
    ''' Builds one &amp;HAE frame whose third byte, hand_i_over, identifies the selected quantity.
    ''' After the power factor gate, the radio buttons are tested in order and the first checked one
    ''' wins.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo err1
        ' For the power factor choices, the matching PF_array reading must lie between 490 and
        ' 510 inclusive (0.490 to 0.510 as shown). Otherwise the click returns and sends nothing.
        ' Entries 0 to 2 belong to the first set of phases and 3 to 5 to the second.
        If RadioButton_PFA.Checked Or RadioButton_PFB.Checked Or RadioButton_PFC.Checked Then
            If RadioButton_PFA.Checked Then

                If PF_array(0) < 490 Or PF_array(0) > 510 Then
                    Exit Sub
                End If


            ElseIf RadioButton_PFB.Checked Then

                If PF_array(1) < 490 Or PF_array(1) > 510 Then
                    Exit Sub
                End If

            ElseIf RadioButton_PFC.Checked Then

                If PF_array(2) < 490 Or PF_array(2) > 510 Then
                    Exit Sub
                End If

            End If
        ElseIf RadioButton_PFA2.Checked Or RadioButton_PFB2.Checked Or RadioButton_PFC2.Checked Then
            If RadioButton_PFA2.Checked Then

                If PF_array(3) < 490 Or PF_array(3) > 510 Then
                    Exit Sub
                End If


            ElseIf RadioButton_PFB2.Checked Then

                If PF_array(4) < 490 Or PF_array(4) > 510 Then
                    Exit Sub
                End If

            ElseIf RadioButton_PFC2.Checked Then

                If PF_array(5) < 490 Or PF_array(5) > 510 Then
                    Exit Sub
                End If

            End If

        End If

        Dim crc_value As Integer
        Dim phase_value As Byte
        Dim send_data(5) As Byte
        Dim phase_str(3) As Double
        ' hand_i_over is a form field, not a local. If no radio button is checked, it keeps the
        ' code from the previous click, or its starting value, and that code is sent.
        phase_value = 0
        If RadioButton_VA.Checked Then
            hand_i_over = &HC2
        ElseIf RadioButton_VB.Checked Then
            hand_i_over = &HC4
        ElseIf RadioButton_VC.Checked Then
            hand_i_over = &HC6
        ElseIf RadioButton_IA.Checked Then
            hand_i_over = &HC3
        ElseIf RadioButton_IB.Checked Then
            hand_i_over = &HC5
        ElseIf RadioButton_IC.Checked Then
            hand_i_over = &HC7
        ElseIf RadioButton_PA.Checked Then
            hand_i_over = &HC8
        ElseIf RadioButton_PB.Checked Then
            hand_i_over = &HC9
        ElseIf RadioButton_PC.Checked Then

            hand_i_over = &HCA
        ElseIf RadioButton_PFA.Checked Then
            hand_i_over = &HCC
            phase_value = 0
        ElseIf RadioButton_PFB.Checked Then
            hand_i_over = &HCD
            ' Only the PFB and PFB2 cases put data in the last byte: the PF_array reading Mod 256.
            ' The gate above holds the reading between 490 and 510, so the result is 234 to 254
            ' and fits a Byte. For example, 500 gives 500 - 256 = 244.
            phase_str(1) = PF_array(1)
            phase_value = phase_str(1) Mod 256
        ElseIf RadioButton_PFC.Checked Then
            hand_i_over = &HCE
            phase_value = 0
        ElseIf RadioButton_VA2.Checked Then
            hand_i_over = &HCF
        ElseIf RadioButton_VB2.Checked Then
            hand_i_over = &HD1
        ElseIf RadioButton_VC2.Checked Then
            hand_i_over = &HD3
        ElseIf RadioButton_IA2.Checked Then

            hand_i_over = &HD0
        ElseIf RadioButton_IB2.Checked Then
            hand_i_over = &HD2
        ElseIf RadioButton_IC2.Checked Then
            hand_i_over = &HD4
        ElseIf RadioButton_PA2.Checked Then
            hand_i_over = &HD5
        ElseIf RadioButton_PB2.Checked Then
            hand_i_over = &HD6
        ElseIf RadioButton_PC2.Checked Then
            hand_i_over = &HD7
        ElseIf RadioButton_PFA2.Checked Then
            hand_i_over = &HD9
            phase_value = 0
        ElseIf RadioButton_PFB2.Checked Then
            hand_i_over = &HDA
            ' Uses entry 4, the B phase of the second set, which the gate above has already
            ' checked.
            phase_str(1) = PF_array(4)
            phase_value = phase_str(1) Mod 256
        ElseIf RadioButton_PFC2.Checked Then
            hand_i_over = &HDB
            phase_value = 0
        End If



        ' Every calibration frame has zeros in bytes 3 and 4, and phase_value is 0 except in the
        ' two PFB cases.
        send_data(0) = select_addr_value
        send_data(1) = &HAE
        send_data(2) = hand_i_over
        send_data(3) = &H0
        send_data(4) = &H0
        send_data(5) = phase_value
        crc_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc_value Mod 256
        send_data(7) = crc_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
err1:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub

    Private Sub TextBox_calt_count_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Checking the box reads the sample count from TextBox_calt_count, accepting 10 to 30000 and
    ''' otherwise using 10; unchecking restores 100. In both cases the running statistics below are
    ''' reset and calt_count restarts at 0.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        If CheckBox_en_calt_count.Checked Then
            Dim calt_count_value As Integer
            calt_count_value = Val(TextBox_calt_count.Text)
            If calt_count_value > 9 And calt_count_value < 30001 Then
                calt_all_count = calt_count_value
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", vbYesNo + vbAbortRetryIgnore, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        ' Each max starts low and each min high, so a first sample lying between them replaces
        ' both. Voltage, current, apparent power and frequency maxima start at 0, while active
        ' power, reactive power and power factor maxima start negative.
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
        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0
        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0
        calt_count = 0
    End Sub

    ''' <summary>
    ''' Zeroes the visible statistics boxes and resets the accumulators in the same way as
    ''' CheckBox_en_calt_count_CheckedChanged, but leaves calt_all_count as it is.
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
        ' Here the power factor bounds start at -20000 and 20000.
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
    ''' Stopping the timer, waiting and then pumping pending messages lets work already queued on
    ''' the UI thread finish before the counters are zeroed. The timer is re-enabled at the end
    ''' whatever its earlier state, so the next frame sent counts as 1.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the log as plain text to the chosen file. Cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click

        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.DefaultExt = "*.txt"
        SaveFileDialog1.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)

        End If

    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Toggles on the button caption. Opening sets flay_receive_arer to &amp;H37, which Timer1_Tick
    ''' checks before logging, enlarges the form and starts the counts and log from zero. Closing
    ''' clears the flag and shrinks the form back. A caption matching neither text does nothing.
    ''' </summary>
    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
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
    ''' Sends one frame with function byte &amp;H5A and sub-command &amp;HCB, with zeros in the
    ''' other payload bytes. A write failure is shown in a message box.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click

        Dim crc_value As Integer
        Dim send_data(5) As Byte

        On Error GoTo err1
        PF_ALL = 5000
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            send_data(0) = select_addr_value
            send_data(1) = &H5A
            send_data(2) = &HCB
            send_data(3) = &H0
            send_data(4) = &H0
            send_data(5) = &H0
            crc_value = CRC16(send_data, UBound(send_data))
            ReDim Preserve send_data(7)
            send_data(6) = crc_value Mod 256
            send_data(7) = crc_value \ 256
            SerialPort1.Write(send_data, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", vbYesNo + vbAbortRetryIgnore, "提示")
            Exit Sub

        End If
        Exit Sub
err1:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub
End Class
