' Polls a serial device at address select_addr_value and handles the form's controls for the
' counters, the send interval, calibration commands and min/max/average statistics. Every command
' is an 8-byte frame made of the address, a function byte and four payload bytes, followed by the
' CRC16 result with the low byte first. Timer1_Tick uses flay_receive_static to choose which
' register block to read. Its pace comes from CheckBox_sendtime. send_data_count and
' receive_data_count are shown as send, receive and error counts, and both Button_clr_count and
' Button_display_receive zero them. The statistics fields and calt_count are reseeded together by
' CheckBox_en_calt_count and by the clear button.
Imports System.Threading

Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends one poll frame per tick, updates the send and error counters, and, when the receive
    ''' area is open on the third tab, appends the sent bytes to the log.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' Any exception, such as writing to a closed port, jumps straight to the end of the
        ' handler with no message, so that tick also skips the counter update and the log line.
        On Error GoTo ERR_DEAL
        Dim k As Integer
        Dim a(5) As Byte
        ' When flay_display_static is 1, every reading box is blanked before the next poll goes
        ' out.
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
            TextBox_u4.Text = ""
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

        ' State 0 follows the Modbus RTU read-holding-registers layout: function 3, start register
        ' 0x0060, and a count of 0x2D (45) registers, each as a high byte then a low byte.
        If flay_receive_static = 0 Then
            a(0) = select_addr_value
            a(1) = &H3
            a(2) = &H0
            a(3) = &H60
            a(4) = &H0
            a(5) = &H2D
            ' The CRC covers bytes 0 to 5; UBound returns 5 here. ReDim Preserve then grows the
            ' array to 8 bytes and keeps those six.
            k = CRC16(a, UBound(a))
            ReDim Preserve a(7)
            ' The CRC goes low byte first. For example, k = 0x1234 gives a(6) = 0x34 and a(7) =
            ' 0x12.
            a(6) = k Mod 256
            a(7) = k \ 256
            SerialPort1.Write(a, 0, 8)
        ElseIf flay_receive_static = 2 Then
            a(0) = select_addr_value
            a(1) = &H3
            ' harm_reg is split high byte first. For example, 288 (0x0120) gives a(2) = 1 and a(3)
            ' = 32. This block reads 0x21 (33) registers.
            a(2) = harm_reg \ 256
            a(3) = harm_reg Mod 256
            a(4) = &H0
            a(5) = &H21
            k = CRC16(a, UBound(a))
            ReDim Preserve a(7)
            a(6) = k Mod 256
            a(7) = k \ 256
            SerialPort1.Write(a, 0, 8)
        ElseIf flay_receive_static = 3 Then
            ' State 3 reads 0x2B (43) registers starting at 0x008D.
            a(0) = select_addr_value
            a(1) = &H3
            a(2) = &H0
            a(3) = &H8D
            a(4) = &H0
            a(5) = &H2B
            k = CRC16(a, UBound(a))
            ReDim Preserve a(7)
            a(6) = k Mod 256
            a(7) = k \ 256
            SerialPort1.Write(a, 0, 8)
        End If

        ' This shows sends minus receives before the current send is counted, so 10 sent and 9
        ' received shows 1. The update is skipped while the flag holds 88.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = CStr(send_data_count - receive_data_count)
        End If

        ' The counter advances on every tick that gets this far, including ticks where
        ' flay_receive_static matched none of the three states and no frame was written.
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = CStr(send_data_count)

        ' The flag is set to 55 after every pass, so the 88 check above sees 55 unless something
        ' changes it between ticks.
        flay_receive_error = 55
        ' Logging needs both the third tab to be selected and flay_receive_arer to be 55, which
        ' Button_display_receive sets. The And operator evaluates both sides.
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then
            Dim datasend As String
            Dim byteTemp As Byte
            datasend = ""
            ' After ReDim the array holds all 8 framed bytes. Each byte is written as two hex
            ' digits plus a space, so byte 3 appears as "03 ".
            For Each byteTemp In a
                datasend = datasend & String.Format("{0:X2} ", byteTemp)
            Next
            With Me.RichTextBox_receive
                ' The time parts are not zero-padded, so 9:05:03 appears as 9:5:3. The whole Text
                ' is rebuilt on each append, and the log keeps growing until Button_receive_box or
                ' the display toggle clears it.
                .Text = .Text & "发送:第" & CStr(send_data_count) & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & datasend & vbNewLine
            End With
        End If

ERR_DEAL:
    End Sub


    ''' <summary>
    ''' Only keystrokes are filtered here. Digits, backspace (code 8) and the period (code 46) pass
    ''' through, and setting Handled to True discards any other key.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If System.Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as the voltage range box: digits, backspace and the period.
    ''' </summary>
    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If System.Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The period is not accepted, because the interval is parsed as a whole number of
    ''' milliseconds.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If System.Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends function 6, a single-register write, putting 0x55AA into register 0x004E. Any error is
    ''' dropped silently, while the button handlers below show a message.
    ''' </summary>
    Sub send_mima_progarm()
        On Error GoTo quit_sub
        Dim aab(5) As Byte
        Dim k As Integer
        aab(0) = select_addr_value
        aab(1) = &H6
        aab(2) = &H0
        aab(3) = &H4E
        aab(4) = &H55
        aab(5) = &HAA
        k = CRC16(aab, UBound(aab))
        ReDim Preserve aab(7)
        aab(6) = k Mod 256
        aab(7) = k \ 256
        SerialPort1.Write(aab, 0, 8)
quit_sub:

    End Sub
    ''' <summary>
    ''' Checking the box applies the typed interval if it is between 20 and 10000 ms inclusive.
    ''' Otherwise it falls back to 200 ms and writes 200 back into the box. The box is then locked
    ''' while polling uses that value. Unchecking it unlocks the box and restores 200.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim sendtimetemp As Integer

        If CheckBox_sendtime.Checked = True Then

            ' Val reads only the leading number, so "150" gives 150 and accepts it. An empty box
            ' gives 0, which falls back to 200.
            sendtimetemp = CInt(Val(TextBox_sendtime.Text))
            If sendtimetemp > 19 And sendtimetemp < 10001 Then
                Timer1.Interval = sendtimetemp
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = CStr(200)
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")

            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = CStr(200)
        End If
    End Sub

    ''' <summary>
    ''' Sends function byte 0xAE with sub-code 0xC0 and three zero payload bytes. Errors are shown
    ''' in a message box.
    ''' </summary>
    Private Sub Button_zero_Click(sender As System.Object, e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo quit_sub
        Dim aa(5) As Byte, k As Integer
        aa(0) = select_addr_value
        aa(1) = &HAE
        aa(2) = &HC0
        aa(3) = &H0
        aa(4) = &H0
        aa(5) = &H0
        k = CRC16(aa, UBound(aa))
        ReDim Preserve aa(7)
        aa(6) = k Mod 256
        aa(7) = k \ 256
        SerialPort1.Write(aa, 0, 8)
        Exit Sub
quit_sub:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")
    End Sub


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    ''' <summary>
    ''' Sends the same frame as Button_zero, except the sub-code is 0xC1.
    ''' </summary>
    Private Sub Button_max_Click(sender As System.Object, e As System.EventArgs) Handles Button_max.Click
        On Error GoTo quit_sub
        Dim aa(5) As Byte, k As Integer
        aa(0) = select_addr_value
        aa(1) = &HAE
        aa(2) = &HC1
        aa(3) = &H0
        aa(4) = &H0
        aa(5) = &H0
        k = CRC16(aa, UBound(aa))
        ReDim Preserve aa(7)
        aa(6) = k Mod 256
        aa(7) = k \ 256
        SerialPort1.Write(aa, 0, 8)
        Exit Sub
quit_sub:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")

    End Sub

    ''' <summary>
    ''' Sends function byte 0xAE with a sub-code taken from the checked radio button. The ElseIf
    ''' chain is ordered, so the first checked button wins. If none is checked, the field
    ''' hand_i_over keeps whatever value it already held.
    ''' </summary>
    Private Sub Button_hand_cal_Click(sender As System.Object, e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo quit_sub2
        Dim pf_k As Byte
        Dim aa(5) As Byte, k As Integer
        Dim help_data(3) As Double

        If RadioButton_PFA.Checked = True Or RadioButton_PFB.Checked = True Or RadioButton_PFC.Checked = True Then
            If RadioButton_PFA.Checked = True Then
                If PF_array(0) < 4900 Or PF_array(0) > 5100 Then
                End If
            ElseIf RadioButton_PFB.Checked = True Then
                If PF_array(1) < 4900 Or PF_array(1) > 5100 Then
                End If
            ElseIf RadioButton_PFC.Checked = True Then
                If PF_array(2) < 4900 Or PF_array(2) > 5100 Then
                End If
            End If
        ElseIf RadioButton_PFA2.Checked = True Or RadioButton_PFB2.Checked = True Or RadioButton_PFC2.Checked = True Then
            If RadioButton_PFA2.Checked = True Then
                If PF_array(3) < 4900 Or PF_array(3) > 5100 Then
                End If
            ElseIf RadioButton_PFB2.Checked = True Then
                If PF_array(4) < 4900 Or PF_array(4) > 5100 Then
                End If
            ElseIf RadioButton_PFC2.Checked = True Then
                If PF_array(5) < 4900 Or PF_array(5) > 5100 Then
                End If
            End If
        End If

        ' pf_k becomes the last payload byte. In the chain below, only the PFB and PFB2 branches
        ' make it nonzero.
        pf_k = 0
        If RadioButton_VA.Checked = True Then
            hand_i_over = &HC2
        ElseIf RadioButton_VB.Checked = True Then
            hand_i_over = &HC4

        ElseIf RadioButton_VC.Checked = True Then
            hand_i_over = &HC6

        ElseIf RadioButton_IA.Checked = True Then
            hand_i_over = &HC3
        ElseIf RadioButton_IB.Checked = True Then
            hand_i_over = &HC5

        ElseIf RadioButton_IC.Checked = True Then
            hand_i_over = &HC7

        ElseIf RadioButton_PA.Checked = True Then
            hand_i_over = &HC8

        ElseIf RadioButton_PB.Checked = True Then
            hand_i_over = &HC9

        ElseIf RadioButton_PC.Checked = True Then
            hand_i_over = &HCA

        ElseIf RadioButton_PFA.Checked = True Then
            hand_i_over = &HCC
            pf_k = 0
        ElseIf RadioButton_PFB.Checked = True Then
            hand_i_over = &HCD
            ' The low byte of the stored power-factor value goes through a Double. For example,
            ' 5000 Mod 256 = 136. A negative value gives a negative remainder, which cannot be
            ' stored in a Byte, so the error jumps to quit_sub2.
            help_data(1) = PF_array(1)
            pf_k = help_data(1) Mod 256
        ElseIf RadioButton_PFC.Checked = True Then
            hand_i_over = &HCE
            pf_k = 0

        ElseIf RadioButton_VA2.Checked = True Then
            hand_i_over = &HCF
        ElseIf RadioButton_VB2.Checked = True Then
            hand_i_over = &HD1

        ElseIf RadioButton_VC2.Checked = True Then
            hand_i_over = &HD3

        ElseIf RadioButton_IA2.Checked = True Then
            hand_i_over = &HD0
        ElseIf RadioButton_IB2.Checked = True Then
            hand_i_over = &HD2

        ElseIf RadioButton_IC2.Checked = True Then
            hand_i_over = &HD4

        ElseIf RadioButton_PA2.Checked = True Then
            hand_i_over = &HD5

        ElseIf RadioButton_PB2.Checked = True Then
            hand_i_over = &HD6

        ElseIf RadioButton_PC2.Checked = True Then
            hand_i_over = &HD7

        ElseIf RadioButton_PFA2.Checked = True Then
            hand_i_over = &HD9
            pf_k = 0
        ElseIf RadioButton_PFB2.Checked = True Then
            hand_i_over = &HDA
            ' PFB2 reads slot 4 of PF_array, while PFB above reads slot 1.
            help_data(1) = PF_array(4)
            pf_k = help_data(1) Mod 256
        ElseIf RadioButton_PFC2.Checked = True Then
            hand_i_over = &HDB
            pf_k = 0
        End If

        ' The frame layout is address, 0xAE, the chosen sub-code, two zero bytes, then pf_k,
        ' followed by the CRC.
        aa(0) = select_addr_value
        aa(1) = &HAE
        aa(2) = hand_i_over
        aa(3) = &H0
        aa(4) = &H0
        aa(5) = pf_k
        k = CRC16(aa, UBound(aa))
        ReDim Preserve aa(7)
        aa(6) = k Mod 256
        aa(7) = k \ 256
        SerialPort1.Write(aa, 0, 8)
        Exit Sub
quit_sub2:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")

    End Sub

    ''' <summary>
    ''' Accepts digits and backspace only, because the sample count is a whole number.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If System.Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the sample count to a value from 10 to 30000 inclusive. Bad input falls back to 10, and
    ''' unchecking the box sets 100. Every toggle also reseeds all statistics and zeroes calt_count,
    ''' so checking or unchecking restarts the accumulation.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim calttempa As Integer

        If CheckBox_en_calt_count.Checked = True Then
            ' Val("") is 0, so an empty box falls into the fallback branch.
            calttempa = CInt(Val(TextBox_calt_count.Text))
            If calttempa > 9 And calttempa < 30001 Then
                calt_all_count = calttempa
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = CStr(10)
                MsgBox("请输入10到30000之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = CStr(100)
        End If
        ' Each max starts at the low end of its range and each min at the high end. Voltages,
        ' currents, S and frequency start their max at 0. Per-phase P and Q start at -32767, the P
        ' and Q totals at -327670, and PF at -10000 here. Sums are kept in Long fields.
        max_ia_value = CInt(0)
        min_ia_value = CInt(32767)
        avg_ia_value = CInt(0)
        all_ia_value = CLng(0)

        max_ib_value = CInt(0)
        min_ib_value = CInt(32767)
        avg_ib_value = CInt(0)
        all_ib_value = CLng(0)

        max_ic_value = CInt(0)
        min_ic_value = CInt(32767)
        avg_ic_value = CInt(0)
        all_ic_value = CLng(0)

        max_va_value = CInt(0)
        min_va_value = CInt(32767)
        avg_va_value = CInt(0)
        all_va_value = CLng(0)

        max_vb_value = CInt(0)
        min_vb_value = CInt(32767)
        avg_vb_value = CInt(0)
        all_vb_value = CLng(0)

        max_vc_value = CInt(0)
        min_vc_value = CInt(32767)
        avg_vc_value = CInt(0)
        all_vc_value = CLng(0)

        max_pa_value = CInt(-32767)
        min_pa_value = CInt(32767)
        avg_pa_value = CInt(0)
        all_pa_value = CLng(0)

        max_pb_value = CInt(-32767)
        min_pb_value = CInt(32767)
        avg_pb_value = CInt(0)
        all_pb_value = CLng(0)

        max_pc_value = CInt(-32767)
        min_pc_value = CInt(32767)
        avg_pc_value = CInt(0)
        all_pc_value = CLng(0)

        max_qa_value = CInt(-32767)
        min_qa_value = CInt(32767)
        avg_qa_value = CInt(0)
        all_qa_value = CLng(0)

        max_qb_value = CInt(-32767)
        min_qb_value = CInt(32767)
        avg_qb_value = CInt(0)
        all_qb_value = CLng(0)

        max_qc_value = CInt(-32767)
        min_qc_value = CInt(32767)
        avg_qc_value = CInt(0)
        all_qc_value = CLng(0)

        max_p_value = CInt(-327670)
        min_p_value = CInt(327670)
        avg_p_value = CInt(0)
        all_p_value = CLng(0)

        max_q_value = CInt(-327670)
        min_q_value = CInt(32767)
        avg_q_value = CInt(0)
        all_q_value = CLng(0)

        max_s_value = CInt(0)
        min_s_value = CInt(327670)
        avg_s_value = CInt(0)
        all_s_value = CLng(0)

        ' The power-factor seeds here are ±10000, while Button_clr_zero uses ±20000. Keep this in
        ' mind when changing either routine.
        max_pf_value = CInt(-10000)
        min_pf_value = CInt(10000)
        avg_pf_value = CInt(0)
        all_pf_value = CLng(0)

        max_f_value = CInt(0)
        min_f_value = CInt(500000)
        avg_f_value = CInt(0)
        all_f_value = CLng(0)

        ' Zeroing calt_count restarts the sample count that the accumulation uses.
        calt_count = 0

    End Sub

    ''' <summary>
    ''' Writes 0 into every displayed max, min and average box, then reseeds the accumulators. The
    ''' seeds match CheckBox_en_calt_count except for the power-factor bounds.
    ''' </summary>
    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button_clr_zero.Click
        TextBox_maxia.Text = CStr(0)
        TextBox_minia.Text = CStr(0)
        TextBox_avgia.Text = CStr(0)

        TextBox_maxib.Text = CStr(0)
        TextBox_minib.Text = CStr(0)
        TextBox_avgib.Text = CStr(0)

        TextBox_maxic.Text = CStr(0)
        TextBox_minic.Text = CStr(0)
        TextBox_avgic.Text = CStr(0)

        TextBox_maxva.Text = CStr(0)
        TextBox_minva.Text = CStr(0)
        TextBox_avgva.Text = CStr(0)

        TextBox_maxvb.Text = CStr(0)
        TextBox_minvb.Text = CStr(0)
        TextBox_avgvb.Text = CStr(0)

        TextBox_maxvc.Text = CStr(0)
        TextBox_minvc.Text = CStr(0)
        TextBox_avgvc.Text = CStr(0)

        TextBox_maxpa.Text = CStr(0)
        TextBox_minpa.Text = CStr(0)
        TextBox_avgpa.Text = CStr(0)

        TextBox_maxpb.Text = CStr(0)
        TextBox_minpb.Text = CStr(0)
        TextBox_avgpb.Text = CStr(0)

        TextBox_maxpc.Text = CStr(0)
        TextBox_minpc.Text = CStr(0)
        TextBox_avgpc.Text = CStr(0)

        TextBox_maxqa.Text = CStr(0)
        TextBox_minqa.Text = CStr(0)
        TextBox_avgqa.Text = CStr(0)

        TextBox_maxqb.Text = CStr(0)
        TextBox_minqb.Text = CStr(0)
        TextBox_avgqb.Text = CStr(0)

        TextBox_maxqc.Text = CStr(0)
        TextBox_minqc.Text = CStr(0)
        TextBox_avgqc.Text = CStr(0)

        TextBox_maxp.Text = CStr(0)
        TextBox_minp.Text = CStr(0)
        TextBox_avgp.Text = CStr(0)

        TextBox_maxq.Text = CStr(0)
        TextBox_minq.Text = CStr(0)
        TextBox_avgq.Text = CStr(0)

        TextBox_maxs.Text = CStr(0)
        TextBox_mins.Text = CStr(0)
        TextBox_avgs.Text = CStr(0)

        TextBox_maxpf.Text = CStr(0)
        TextBox_minpf.Text = CStr(0)
        TextBox_avgpf.Text = CStr(0)

        TextBox_maxf.Text = CStr(0)
        TextBox_minf.Text = CStr(0)
        TextBox_avgf.Text = CStr(0)


        max_ia_value = CInt(0)
        min_ia_value = CInt(32767)
        avg_ia_value = CInt(0)
        all_ia_value = CLng(0)

        max_ib_value = CInt(0)
        min_ib_value = CInt(32767)
        avg_ib_value = CInt(0)
        all_ib_value = CLng(0)

        max_ic_value = CInt(0)
        min_ic_value = CInt(32767)
        avg_ic_value = CInt(0)
        all_ic_value = CLng(0)

        max_va_value = CInt(0)
        min_va_value = CInt(32767)
        avg_va_value = CInt(0)
        all_va_value = CLng(0)

        max_vb_value = CInt(0)
        min_vb_value = CInt(32767)
        avg_vb_value = CInt(0)
        all_vb_value = CLng(0)

        max_vc_value = CInt(0)
        min_vc_value = CInt(32767)
        avg_vc_value = CInt(0)
        all_vc_value = CLng(0)

        max_pa_value = CInt(-32767)
        min_pa_value = CInt(32767)
        avg_pa_value = CInt(0)
        all_pa_value = CLng(0)

        max_pb_value = CInt(-32767)
        min_pb_value = CInt(32767)
        avg_pb_value = CInt(0)
        all_pb_value = CLng(0)

        max_pc_value = CInt(-32767)
        min_pc_value = CInt(32767)
        avg_pc_value = CInt(0)
        all_pc_value = CLng(0)

        max_qa_value = CInt(-32767)
        min_qa_value = CInt(32767)
        avg_qa_value = CInt(0)
        all_qa_value = CLng(0)

        max_qb_value = CInt(-32767)
        min_qb_value = CInt(32767)
        avg_qb_value = CInt(0)
        all_qb_value = CLng(0)

        max_qc_value = CInt(-32767)
        min_qc_value = CInt(32767)
        avg_qc_value = CInt(0)
        all_qc_value = CLng(0)

        max_p_value = CInt(-327670)
        min_p_value = CInt(327670)
        avg_p_value = CInt(0)
        all_p_value = CLng(0)

        max_q_value = CInt(-327670)
        min_q_value = CInt(32767)
        avg_q_value = CInt(0)
        all_q_value = CLng(0)

        max_s_value = CInt(0)
        min_s_value = CInt(327670)
        avg_s_value = CInt(0)
        all_s_value = CLng(0)

        ' Power factor is seeded at ±20000 here.
        max_pf_value = CInt(-20000)
        min_pf_value = CInt(20000)
        avg_pf_value = CInt(0)
        all_pf_value = CLng(0)

        max_f_value = CInt(0)
        min_f_value = CInt(500000)
        avg_f_value = CInt(0)
        all_f_value = CLng(0)

        calt_count = 0
    End Sub

    ''' <summary>
    ''' Disabling the timer stops new polls while the counters are zeroed. Sleep blocks the UI
    ''' thread for 100 ms, and DoEvents then runs any queued messages before the reset. Polling is
    ''' re-enabled afterwards even if it had been stopped before the click.
    ''' </summary>
    Private Sub Button_clr_count_Click(sender As System.Object, e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Thread.Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = CStr(0)
        TextBox_receive_count.Text = CStr(0)
        TextBox_error_count.Text = CStr(0)

        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the log as plain text. A cancelled dialog or an empty file name writes nothing.
    ''' </summary>
    Private Sub Button_save_receive_Click(sender As System.Object, e As System.EventArgs) Handles Button_save_receive.Click
        Dim a As New System.Windows.Forms.SaveFileDialog
        a.DefaultExt = "*.txt"
        a.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        ' This And also evaluates both sides. That is harmless here, because FileName is read
        ' after the dialog closes.
        If (a.ShowDialog() = System.Windows.Forms.DialogResult.OK And a.FileName.Length > 0) Then
            Me.RichTextBox_receive.SaveFile(a.FileName, System.Windows.Forms.RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(sender As System.Object, e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button caption is the only state for this toggle. Renaming either caption means changing
    ''' both comparisons, or neither branch will match.
    ''' </summary>
    Private Sub Button_display_receive_Click(sender As System.Object, e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            ' The value 55 lets Timer1_Tick append sent frames to the log.
            flay_receive_arer = 55
            ' The open layout uses a 274-pixel tab control in a 308-pixel-high form. Closing
            ' shrinks them to 114 and 137.
            Me.Width = 543
            TabControl1.Height = 274
            Me.Height = 308
            ' Opening the area zeroes the counters and clears the log, so the log and the counts
            ' start together.
            send_data_count = 0
            receive_data_count = 0
            RichTextBox_receive.Text = ""
            TextBox_send_count.Text = CStr(0)
            TextBox_receive_count.Text = CStr(0)
            TextBox_error_count.Text = CStr(0)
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
    ''' Sends function byte 0x5A with sub-code 0xCB and a zero payload. Errors are shown in a
    ''' message box.
    ''' </summary>
    Private Sub Button_phase_Click(sender As System.Object, e As System.EventArgs) Handles Button_phase.Click
        On Error GoTo quit_subb
        Dim aa(5) As Byte, k As Integer

        PF_ALL = 5000
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            aa(0) = select_addr_value
            aa(1) = &H5A
            aa(2) = &HCB
            aa(3) = &H0
            aa(4) = &H0
            aa(5) = &H0
            k = CRC16(aa, UBound(aa))
            ReDim Preserve aa(7)
            aa(6) = k Mod 256
            aa(7) = k \ 256
            SerialPort1.Write(aa, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
        End If


        Exit Sub
quit_subb:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")

    End Sub


End Class
