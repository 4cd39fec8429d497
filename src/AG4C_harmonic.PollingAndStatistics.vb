Imports System.Threading
Imports System.IO.Ports
Imports System.Runtime.InteropServices

Partial Public Class AG4C_harmonic
    Inherits System.Windows.Forms.Form

#Region "======================= 定时时间到,发送数据请求 ==========================="

    ''' <summary>
    ''' Runs on the UI thread at each Timer1 interval and sends one read request chosen by
    ''' flay_receive_static. The DataReceived handler uses the same flag to pick the reply layout,
    ''' so a request and its parse match only while the mode stays unchanged between them. Any
    ''' runtime error, such as a write on a closed port, jumps to the err label and skips the rest
    ''' of the tick, counters included.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo err
        '====初始化报文数组
        Dim data_in(5) As Byte
        Dim temp_send As Integer
        ' With flay_display_static at 1, every readout box on the first-circuit, second-circuit
        ' and harmonic tabs is blanked before the request goes out, so each tick starts from empty
        ' readouts.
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
        '====初始化完成
        If flay_receive_static = 0 Then
            ' Modbus-style read frame: address, function 3, start register 0x00B1 (177) and count
            ' 0x002C (44). 44 registers give a reply of 3 header bytes, 88 data bytes and 2
            ' checksum bytes, 93 in all, which is what the mode 0 handler's test of more than 92
            ' bytes waits for.
            data_in(0) = select_addr_value
            data_in(1) = &H3
            data_in(2) = &H0
            data_in(3) = &HB1
            data_in(4) = &H0
            data_in(5) = &H2C
            ' As in the receive handler, CRC16 is given the index of the last byte before the
            ' checksum, here UBound 5 for bytes 0 to 5.
            temp_send = CRC16(data_in, UBound(data_in))
            ' ReDim Preserve keeps the six request bytes and adds two slots. The checksum goes low
            ' byte first, so 0x1234 is written as 0x34 then 0x12, the order the handler reads back
            ' as byte + next byte * 256.
            ReDim Preserve data_in(7)
            data_in(6) = temp_send Mod 256
            data_in(7) = temp_send \ 256
            SerialPort1.Write(data_in, 0, 8)
        ElseIf flay_receive_static = 2 Then
            ' The start register comes from harm_reg, split high byte first, so 300 (0x012C) gives
            ' bytes 0x01 and 0x2C. The count 0x21 asks for 33 registers, a 71-byte reply, which
            ' matches the mode 2 test of more than 70 bytes and its loop over registers 0 to 32.
            data_in(0) = select_addr_value
            data_in(1) = &H3
            data_in(2) = harm_reg \ 256
            data_in(3) = harm_reg Mod 256
            data_in(4) = &H0
            data_in(5) = &H21
            temp_send = CRC16(data_in, UBound(data_in))
            ReDim Preserve data_in(7)
            data_in(6) = temp_send Mod 256
            data_in(7) = temp_send \ 256
            SerialPort1.Write(data_in, 0, 8)
        ElseIf flay_receive_static = 3 Then
            ' Second circuit block: start register 0x008D (141), count 0x002B (43). The reply is 3
            ' + 86 + 2 = 91 bytes, matching the mode 3 test of more than 90.
            data_in(0) = select_addr_value
            data_in(1) = &H3
            data_in(2) = &H0
            data_in(3) = &H8D
            data_in(4) = &H0
            data_in(5) = &H2B
            temp_send = CRC16(data_in, UBound(data_in))
            ReDim Preserve data_in(7)
            data_in(6) = temp_send Mod 256
            data_in(7) = temp_send \ 256
            SerialPort1.Write(data_in, 0, 8)
        End If

        ' The handler sets flay_receive_error to 88 (&H58) on an accepted reply, and each tick
        ' sets it back to &H37 right after counting. This test therefore asks whether the reply to
        ' the previous tick's request got through. If it did not, the error box shows sends minus
        ' receives. In mode 1 no branch above builds a request, yet this check and the send count
        ' below still run.
        If flay_receive_error <> &H58 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count

        '======
        flay_receive_error = &H37

        ' A send is echoed to the log only on tab 4 with the receive area open, which
        ' Button_display_receive marks by setting flay_receive_arer to &H37. Each line holds the
        ' send number, an unpadded time such as 9:5:7 for 09:05:07, and the frame bytes as
        ' two-digit hex separated by spaces.
        If TabControl1.SelectedIndex = 4 And flay_receive_arer = &H37 Then
            Dim i As Byte
            Dim strHexData As String = ""
            For Each i In data_in
                strHexData = strHexData + String.Format("{0:X2} ", i)
            Next
            With RichTextBox_receive
                .Text = .Text & "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & strHexData & vbCrLf
            End With
        End If

        Exit Sub
err:
    End Sub
#End Region

#Region "=======================校验量程==============================="
    ''' <summary>
    ''' Setting Handled swallows every typed character except digits, backspace (ChrW(8)) and the
    ''' point. TextBox_irange below uses the same filter.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress

        If (Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ChrW(8)) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If (Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ChrW(8)) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

#End Region

#Region "=======================发送时间设定==============================="
    ''' <summary>
    ''' The point is not let through here, so only whole millisecond values can be typed for the
    ''' poll interval that CheckBox_sendtime reads.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a function 6 frame that writes the value 0x55AA to register 0x004E. Button1_Click
    ''' calls this after switching to mode 1, whose handler branch waits for an 8-byte answer with
    ''' the checksum in bytes 6 and 7. An error such as a closed port leaves without sending.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo err
        Dim data_in(5) As Byte
        Dim temp_send As Integer
        data_in(0) = select_addr_value
        data_in(1) = &H6
        data_in(2) = &H0
        data_in(3) = &H4E
        data_in(4) = &H55
        data_in(5) = &HAA
        temp_send = CRC16(data_in, UBound(data_in))
        ReDim Preserve data_in(7)
        data_in(6) = temp_send Mod 256
        data_in(7) = temp_send \ 256
        SerialPort1.Write(data_in, 0, 8)
        Exit Sub
err:
    End Sub

    ''' <summary>
    ''' Checking the box fixes the poll interval to the typed value when it lies from 20 to 10000
    ''' ms. Val returns 0 for text that does not start with a number, so an empty box falls back to
    ''' 200 ms with a prompt. The text box stays locked while the box is checked. Unchecking
    ''' restores 200 ms, not the baud-based period chosen at load.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim temp_test_interval As Integer
        If CheckBox_sendtime.Checked = True Then
            temp_test_interval = Val(TextBox_sendtime.Text)
            If temp_test_interval > 19 And temp_test_interval < 10001 Then
                Timer1.Interval = temp_test_interval

            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Sends function byte 0xAE with code 0xC0 and three zero bytes. Button_max and Button_hand_cal
    ''' use the same layout and differ only in byte 2 and, for hand calibration, byte 5. The polling
    ''' timer keeps running, so this frame goes out between regular read requests.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo err
        '====初始化报文数组
        Dim data_in(5) As Byte
        Dim temp_send As Integer
        data_in(0) = select_addr_value
        data_in(1) = &HAE
        data_in(2) = &HC0
        data_in(3) = &H0
        data_in(4) = &H0
        data_in(5) = &H0
        temp_send = CRC16(data_in, UBound(data_in))
        ReDim Preserve data_in(7)
        data_in(6) = temp_send Mod 256
        data_in(7) = temp_send \ 256
        SerialPort1.Write(data_in, 0, 8)
        '====初始化完成
        Exit Sub
err:
    End Sub

    ''' <summary>
    ''' Clears only the raw-reply box that the receive handler fills. The tab 4 log in
    ''' RichTextBox_receive is cleared by Button_receive_box.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        TextBoxRecieve.Text = ""

    End Sub

    ''' <summary>
    ''' Same frame as Button_zero, with code 0xC1 in byte 2.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo err
        '====初始化报文数组
        Dim data_in(5) As Byte
        Dim temp_send As Integer
        data_in(0) = select_addr_value
        data_in(1) = &HAE
        data_in(2) = &HC1
        data_in(3) = &H0
        data_in(4) = &H0
        data_in(5) = &H0
        temp_send = CRC16(data_in, UBound(data_in))
        ReDim Preserve data_in(7)
        data_in(6) = temp_send Mod 256
        data_in(7) = temp_send \ 256
        SerialPort1.Write(data_in, 0, 8)
        '====初始化完成
        Exit Sub
err:
    End Sub

    ''' <summary>
    ''' Sends one hand calibration frame whose byte 2 names the selected quantity. When a power
    ''' factor option is chosen, the latest parsed value for that phase must lie from 490 to 510
    ''' inclusive, or nothing is sent: 495 passes, while 520 returns at once.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo err
        Dim data_in(5) As Byte
        Dim temp_send As Integer
        Dim temp_cal_data As Byte
        Dim temp_pf_value(3) As Double
        ' First-circuit options test PF_array(0) to (2) and second-circuit options test
        ' PF_array(3) to (5). Both store into temp_pf_value slots 0 to 2, so slot 1 holds phase B
        ' of whichever circuit is selected.
        If RadioButton_PFA.Checked Or RadioButton_PFB.Checked Or RadioButton_PFC.Checked Then
            If RadioButton_PFA.Checked Then
                temp_pf_value(0) = PF_array(0)
                If temp_pf_value(0) < 490 Or temp_pf_value(0) > 510 Then
                    Exit Sub
                End If

            ElseIf RadioButton_PFB.Checked Then
                temp_pf_value(1) = PF_array(1)
                If temp_pf_value(1) < 490 Or temp_pf_value(1) > 510 Then
                    Exit Sub
                End If

            ElseIf RadioButton_PFC.Checked Then
                temp_pf_value(2) = PF_array(2)
                If temp_pf_value(2) < 490 Or temp_pf_value(2) > 510 Then
                    Exit Sub
                End If

            End If
        ElseIf RadioButton_PFA2.Checked Or RadioButton_PFB2.Checked Or RadioButton_PFC2.Checked Then
            If RadioButton_PFA2.Checked Then
                temp_pf_value(0) = PF_array(3)
                If temp_pf_value(0) < 490 Or temp_pf_value(0) > 510 Then
                    Exit Sub
                End If
            ElseIf RadioButton_PFB2.Checked Then
                temp_pf_value(1) = PF_array(4)
                If temp_pf_value(1) < 490 Or temp_pf_value(1) > 510 Then
                    Exit Sub
                End If
            ElseIf RadioButton_PFC2.Checked Then
                temp_pf_value(2) = PF_array(5)
                If temp_pf_value(2) < 490 Or temp_pf_value(2) > 510 Then
                    Exit Sub
                End If
            End If
        End If

        ' The ElseIf chain takes the first checked option in order. hand_i_over is not declared in
        ' this method, so if no option is checked it keeps the code it held before, and that code
        ' is sent again.
        temp_cal_data = 0  '500=50%殿度
        If RadioButton_VA.Checked = True Then
            hand_i_over = &HC2
            temp_cal_data = 0
        ElseIf RadioButton_VB.Checked = True Then
            hand_i_over = &HC4
            temp_cal_data = 0
        ElseIf RadioButton_VC.Checked = True Then
            hand_i_over = &HC6
            temp_cal_data = 0
        ElseIf RadioButton_IA.Checked = True Then
            hand_i_over = &HC3
            temp_cal_data = 0
        ElseIf RadioButton_IB.Checked = True Then
            hand_i_over = &HC5
            temp_cal_data = 0
        ElseIf RadioButton_IC.Checked = True Then
            hand_i_over = &HC7
            temp_cal_data = 0
        ElseIf RadioButton_PA.Checked = True Then
            hand_i_over = &HC8
            temp_cal_data = 0
        ElseIf RadioButton_PB.Checked = True Then
            hand_i_over = &HC9
            temp_cal_data = 0
        ElseIf RadioButton_PC.Checked = True Then
            hand_i_over = &HCA
            temp_cal_data = 0
        ElseIf RadioButton_PFA.Checked = True Then
            hand_i_over = &HCC
            temp_cal_data = 0
        ElseIf RadioButton_PFB.Checked = True Then
            hand_i_over = &HCD
            ' Only phase B of each circuit sends data: the low byte of the checked value, because
            ' byte 4 stays 0. A reading of 500 gives 500 Mod 256 = 244 (0xF4).
            temp_cal_data = CInt(temp_pf_value(1) Mod 256)
        ElseIf RadioButton_PFC.Checked = True Then
            hand_i_over = &HCE
            temp_cal_data = 0

        ElseIf RadioButton_VA2.Checked = True Then
            hand_i_over = &HCF
            temp_cal_data = 0
        ElseIf RadioButton_VB2.Checked = True Then
            hand_i_over = &HD1
            temp_cal_data = 0
        ElseIf RadioButton_VC2.Checked = True Then
            hand_i_over = &HD3
            temp_cal_data = 0
        ElseIf RadioButton_IA2.Checked = True Then
            hand_i_over = &HD0
            temp_cal_data = 0
        ElseIf RadioButton_IB2.Checked = True Then
            hand_i_over = &HD2
            temp_cal_data = 0
        ElseIf RadioButton_IC2.Checked = True Then
            hand_i_over = &HD4
            temp_cal_data = 0
        ElseIf RadioButton_PA2.Checked = True Then
            hand_i_over = &HD5
            temp_cal_data = 0
        ElseIf RadioButton_PB2.Checked = True Then
            hand_i_over = &HD6
            temp_cal_data = 0
        ElseIf RadioButton_PC2.Checked = True Then
            hand_i_over = &HD7
            temp_cal_data = 0
        ElseIf RadioButton_PFA2.Checked = True Then
            hand_i_over = &HD9
            temp_cal_data = 0
        ElseIf RadioButton_PFB2.Checked = True Then
            hand_i_over = &HDA
            temp_cal_data = CInt(temp_pf_value(1) Mod 256)

        ElseIf RadioButton_PFC2.Checked = True Then
            hand_i_over = &HDB
            temp_cal_data = 0


        End If

        ' Frame layout: address, 0xAE, the chosen code, two zero bytes, the data byte, then the
        ' checksum low byte first.
        data_in(0) = select_addr_value
        data_in(1) = &HAE
        data_in(2) = hand_i_over
        data_in(3) = &H0
        data_in(4) = &H0
        data_in(5) = temp_cal_data
        temp_send = CRC16(data_in, UBound(data_in))
        ReDim Preserve data_in(7)
        data_in(6) = temp_send Mod 256
        data_in(7) = temp_send \ 256
        SerialPort1.Write(data_in, 0, 8)

        Exit Sub
err:
    End Sub

    ''' <summary>
    ''' Digits and backspace only, so the sample count can be typed only as a whole number.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When the box is checked, a typed sample count from 10 to 30000 is taken. Anything else,
    ''' including 5 or an empty box, becomes 10 with a prompt. Unchecking unlocks the box and sets
    ''' 100. In every case the statistics below restart.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim temp_test_count As Integer
        If CheckBox_en_calt_count.Checked = True Then
            temp_test_count = Val(TextBox_calt_count.Text)
            If temp_test_count > 9 And temp_test_count < 30001 Then
                calt_all_count = temp_test_count
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' Each quantity returns to the start values used at form load, and calt_count is set back
        ' to 0 at the end, so a change of sample count never mixes old sums with new ones.
        max_ia_value = 0       '关于平均值的测量
        min_ia_value = 32767
        avg_ia_value = 0
        all_ia_value = 0

        max_ib_value = 0       '关于平均值的测量
        min_ib_value = 32767
        avg_ib_value = 0
        all_ib_value = 0

        max_ic_value = 0       '关于平均值的测量
        min_ic_value = 32767
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0       '关于平均值的测量
        min_va_value = 32767
        avg_va_value = 0
        all_va_value = 0

        max_vb_value = 0       '关于平均值的测量
        min_vb_value = 32767
        avg_vb_value = 0
        all_vb_value = 0

        max_vc_value = 0       '关于平均值的测量
        min_vc_value = 32767
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -32767      '关于平均值的测量
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = -32767      '关于平均值的测量
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = -32767      '关于平均值的测量
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -32767      '关于平均值的测量
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = -32767      '关于平均值的测量
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = -32767      '关于平均值的测量
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = -327670      '关于平均值的测量
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = -327670      '关于平均值的测量
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0     '关于平均值的测量
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0

        max_pf_value = -10000 '关于平均值的测量
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0

        max_f_value = 0    '关于平均值的测量
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        calt_count = 0
    End Sub

    ''' <summary>
    ''' Zeroes every statistics box on screen, then resets the stored values. Here the power factor
    ''' bounds restart at -20000 and 20000, wider than the -10000 and 10000 used at load and by the
    ''' sample count checkbox.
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


        max_ia_value = 0       '关于平均值的测量
        min_ia_value = 32767
        avg_ia_value = 0
        all_ia_value = 0

        max_ib_value = 0       '关于平均值的测量
        min_ib_value = 32767
        avg_ib_value = 0
        all_ib_value = 0

        max_ic_value = 0       '关于平均值的测量
        min_ic_value = 32767
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0       '关于平均值的测量
        min_va_value = 32767
        avg_va_value = 0
        all_va_value = 0


        max_vb_value = 0       '关于平均值的测量
        min_vb_value = 32767
        avg_vb_value = 0
        all_vb_value = 0

        max_vc_value = 0       '关于平均值的测量
        min_vc_value = 32767
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -32767      '关于平均值的测量
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = -32767      '关于平均值的测量
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = -32767      '关于平均值的测量
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0


        max_qa_value = -32767      '关于平均值的测量
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = -32767      '关于平均值的测量
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = -32767      '关于平均值的测量
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0


        max_p_value = -327670      '关于平均值的测量
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = -327670      '关于平均值的测量
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0     '关于平均值的测量
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0

        max_pf_value = -20000 '关于平均值的测量
        min_pf_value = 20000
        avg_pf_value = 0
        all_pf_value = 0

        max_f_value = 0    '关于平均值的测量
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        calt_count = 0
    End Sub

    ''' <summary>
    ''' Polling stops first so that no tick sends or compares counters while they are zeroed. The
    ''' 100 ms sleep and DoEvents let pending window messages run before the reset, including text
    ''' updates the receive handler passes through Invoke. The timer is then switched on even if it
    ''' was off before, as in Button1's debugging mode.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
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
    ''' The file is written only when the dialog returns OK with a name. The log is saved as plain
    ''' text, so any formatting in the rich text box is dropped.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim mysavedialog As New SaveFileDialog
        mysavedialog.DefaultExt = "*.txt"
        mysavedialog.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If mysavedialog.ShowDialog = System.Windows.Forms.DialogResult.OK And mysavedialog.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(mysavedialog.FileName, RichTextBoxStreamType.PlainText)

        End If
    End Sub

    ''' <summary>
    ''' Clears the tab 4 log but leaves the send, receive and error counters as they are.
    ''' </summary>
    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The caption is the only record of whether the receive area is open, and the same two strings
    ''' are tested when tab 4 is selected. Opening sets flay_receive_arer to &amp;H37, which turns
    ''' on send logging in Timer1_Tick; it also enlarges the window and zeroes the counters and log.
    ''' Closing shrinks the window and disables saving but keeps the counters.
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


#Region "=======================相位校准==============================="


    ''' <summary>
    ''' Sends function byte 0x5A with code 0xCB and three zero bytes, unlike the 0xAE frames of the
    ''' other calibration buttons. A send error leaves through err without a message.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        On Error GoTo err
        '====初始化报文数组
        Dim data_in(5) As Byte
        Dim temp_send As Integer
        PF_ALL = 5000
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            data_in(0) = select_addr_value
            data_in(1) = &H5A
            data_in(2) = &HCB

            data_in(3) = &H0
            data_in(4) = &H0
            data_in(5) = &H0
            temp_send = CRC16(data_in, UBound(data_in))
            ReDim Preserve data_in(7)
            data_in(6) = temp_send Mod 256
            data_in(7) = temp_send \ 256
            SerialPort1.Write(data_in, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
        End If
        '====初始化完成
        Exit Sub
err:
    End Sub

#End Region

End Class
