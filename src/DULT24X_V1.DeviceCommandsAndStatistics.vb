' Event handlers on the device form build short command frames and write them to SerialPort1, and
' reset the running max, min, average and total accumulators behind the statistics boxes. Every
' frame starts with the selected device address and a function byte, puts 16-bit values high byte
' first, and ends with the CRC16 result low byte first after the buffer grows by two bytes.
' Function 0x06 frames write one register and the 0x10 frame writes two, the Modbus RTU layout.
' Each sender uses On Error GoTo, so a failed conversion or port write drops the command silently.
' The voltage and current channel boxes, and the two range boxes, update each other through their
' TextChanged handlers.
Option Explicit On
Imports System.Threading
Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes zeros into every statistics box and shows the configured sample count. It then
    ''' reseeds the accumulators and sets calt_count back to 0, so counting restarts from the next
    ''' reading.
    ''' </summary>
    Private Sub Button_clr_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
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


        ' For all 24 channels the max seed is -32767 and the min seed is 32767, so any reading
        ' inside that span is above the max seed and below the min seed. The avg and all sums
        ' start from 0.
        For i As Integer = 0 To 23
            max_vi_value(i) = 0 - 32767
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next i

        max_pa_value = 0 - 32767
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = 0 - 32767
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = 0 - 32767
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = 0 - 32767
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = 0 - 32767
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = 0 - 32767
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        ' Total P uses a seed ten times wider (±327670). S and frequency start their max at 0, so
        ' a negative reading would never replace it.
        max_p_value = 0 - 327670
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = 0 - 327670
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0

        max_pf_value = 0 - 20000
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
    ''' Locks or unlocks the sample-count box, fixes calt_all_count, then reseeds every accumulator.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim calt_value As Integer
        If CheckBox_en_calt_count.Checked = True Then

            calt_value = Val(TextBox_calt_count.Text)
            ' The accepted range is 10 to 3000000 inclusive. Anything else falls back to 10,
            ' including text that Val reads as 0. Example: entering 5 stores 10 and rewrites the
            ' box to 10.
            If calt_value > 9 And calt_value < 3000001 Then
                calt_all_count = calt_value
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10

                MsgBox("请输入10到3000000之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If

            ' While checked, the box stays disabled. Unchecking re-enables it and restores the
            ' default of 100.
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        For i As Integer = 0 To 23
            max_vi_value(i) = 0
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next i

        max_pa_value = 0 - 32767
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = 0 - 32767
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = 0 - 32767
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = 0 - 32767
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = 0 - 32767
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = 0 - 32767
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = 0 - 327670
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = 0 - 327670
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0

        max_pf_value = 0 - 10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0

        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0
    End Sub


    ''' <summary>
    ''' Sends the calibration temperature in tenths in a 0xCE/0xC3 frame. Example: the default 100
    ''' becomes 1000 = 0x03E8, so bytes 4 and 5 are 0x03 and 0xE8. Cancelling the prompt returns an
    ''' empty string, which fails the Double conversion and jumps to sys_err without sending.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo sys_err
        Dim temp1 As Integer
        Dim in_al As Double
        Dim temp2 As Integer

        Dim msg(5) As Byte
        in_al = InputBox("请输入校准温度值", "请输入校准温度值", 100)
        temp2 = in_al * 10

        msg(0) = select_addr_value
        msg(1) = &HCE
        msg(2) = &HC3
        msg(3) = &H0
        ' A value above 65535 or below 0 does not fit in a byte here, and the overflow skips the
        ' write.
        msg(4) = temp2 \ &H100
        msg(5) = temp2 Mod &H100

        ' CRC16 gets the six-byte buffer and its last index before ReDim Preserve adds two slots
        ' and keeps bytes 0 to 5. The CRC low byte goes in slot 6 and the high byte in slot 7.
        temp1 = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp1 Mod &H100
        msg(7) = temp1 \ &H100

        ' Writes all eight bytes, since UBound is now 7.
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:
    End Sub

    ''' <summary>
    ''' Sends the same 0xCE frame with sub-code 0xC4. send_zero is never assigned, so it holds the
    ''' Byte default 0 and bytes 3 to 5 are all zero.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo sys_err
        Dim temp1 As Integer

        Dim msg(5) As Byte
        Dim temp As Double
        Dim send_zero As Byte


        Dim tx_data(3) As Double

        msg(0) = select_addr_value
        msg(1) = &HCE
        msg(2) = &HC4
        msg(3) = &H0
        msg(4) = &H0
        msg(5) = send_zero


        temp1 = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp1 Mod &H100
        msg(7) = temp1 \ &H100

        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:
    End Sub

    Private Sub TabPage_maxmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_maxmin.Click

    End Sub

    Private Sub GroupBox_VI9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox_VI9.Enter

    End Sub

    Private Sub Label69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click

    End Sub

    Private Sub TextBox_calt_count_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_calt_count.TextChanged

    End Sub

    ''' <summary>
    ''' The current range follows the voltage range only when the second character of
    ''' select_produce_name is U. The irange handler copies back only for I, so for a given name the
    ''' two boxes never echo each other.
    ''' </summary>
    Private Sub TextBox_vrange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vrange.TextChanged
        If Mid(select_produce_name, 2, 1) = "U" Then
            TextBox_irange.Text = TextBox_vrange.Text
        End If
    End Sub

    Private Sub TextBox_irange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_irange.TextChanged
        If Mid(select_produce_name, 2, 1) = "I" Then
            TextBox_vrange.Text = TextBox_irange.Text
        End If
    End Sub

    ''' <summary>
    ''' Writes 0x1234 to register 0x0009 with function 0x06. No Exit Sub is needed because the error
    ''' label is the last line.
    ''' </summary>
    Sub send_mima_progarm22()
        On Error GoTo sys_err
        Dim msg(5) As Byte
        Dim temp As Integer

        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H9
        msg(4) = &H12
        msg(5) = &H34
        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)

sys_err:
    End Sub

    ''' <summary>
    ''' Sends the register-9 frame first and waits TimeDelay(1000). Only after the delay returns
    ''' does the 0x5A/0xD7 frame carrying 0x1234 go out.
    ''' </summary>
    Private Sub Button_IP_INIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_IP_INIT.Click
        On Error GoTo sys_err

        Dim msg(5) As Byte

        Dim temp As Integer

        send_mima_progarm22()
        TimeDelay(1000)

        msg(0) = select_addr_value
        msg(1) = &H5A
        msg(2) = &HD7
        msg(3) = &H0
        msg(4) = &H12
        msg(5) = &H34

        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100

        SerialPort1.Write(msg, 0, UBound(msg) + 1)
sys_err:
    End Sub

    ''' <summary>
    ''' Button6, Button5 and Button3 all write register 0x0064 and differ only in the value: 0, 1
    ''' and 2.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error GoTo sys_err
        Dim msg(5) As Byte
        Dim temp As Integer

        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H64
        msg(4) = &H0
        msg(5) = &H0
        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error GoTo sys_err
        Dim msg(5) As Byte
        Dim temp As Integer

        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H64
        msg(4) = &H0
        msg(5) = &H1
        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:

    End Sub

    ''' <summary>
    ''' Splits flay_v_i channels between voltage and current. Example with flay_v_i = 8: typing 3
    ''' gives 5 current channels, and typing 10 clamps voltage to 8 and current to 0. Non-numeric
    ''' text reads as 0, which gives all channels to current.
    ''' </summary>
    Private Sub TextBox_v_channl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_v_channl.TextChanged
        v_channal = Val(TextBox_v_channl.Text)
        If v_channal > flay_v_i Then
            v_channal = flay_v_i
            i_channal = 0

            ' Writing the other box runs its TextChanged handler. That handler recomputes the same
            ' split, so both boxes end up consistent.
            TextBox_v_channl.Text = v_channal
            TextBox_i_channl.Text = i_channal
        Else
            i_channal = flay_v_i - v_channal
            TextBox_i_channl.Text = i_channal

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the voltage handler: current is clamped when it exceeds flay_v_i, and voltage takes
    ''' the remainder.
    ''' </summary>
    Private Sub TextBox_i_channl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_i_channl.TextChanged
        i_channal = Val(TextBox_i_channl.Text)
        If i_channal > flay_v_i Then
            i_channal = flay_v_i
            v_channal = 0
            TextBox_v_channl.Text = v_channal
            TextBox_i_channl.Text = i_channal
        Else
            v_channal = flay_v_i - i_channal
            TextBox_v_channl.Text = v_channal

        End If
    End Sub

    Private Sub TabPage_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_show.Click

    End Sub

    ''' <summary>
    ''' Uses function 0x10 to write two registers starting at 0x004C with a byte count of 4. Each
    ''' register carries 0 as its high byte and the channel count as its low byte, so a count above
    ''' 255 overflows and nothing is sent.
    ''' </summary>
    Private Sub Button_set_channal_Click(sender As Object, e As EventArgs)
        On Error GoTo sys_err
        Dim msg(10) As Byte
        Dim temp As Integer
        msg(0) = select_addr_value
        msg(1) = &H10
        msg(2) = &H0
        msg(3) = &H4C
        msg(4) = &H0
        msg(5) = &H2
        msg(6) = &H4
        msg(7) = &H0

        msg(8) = Val(TextBox_v_channl.Text)
        msg(9) = &H0
        msg(10) = Val(TextBox_i_channl.Text)

        ' The buffer has 11 bytes, so the CRC lands in slots 11 and 12 and 13 bytes are written.
        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(11) = temp Mod &H100
        msg(12) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:

    End Sub

    Private Sub Button_CUT_ZERO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CUT_ZERO.Click
        On Error GoTo sys_err
        Dim msg(5) As Byte

        Dim temp As Integer

        Dim CUT_ZERO As Integer

        ' The default 50 becomes bytes 0x00 and 0x32 for register 0x004E. An empty or non-numeric
        ' reply fails the Integer conversion and skips the send.
        CUT_ZERO = InputBox("请输入零点屏蔽值", "请输入输入零点屏蔽值", 50)

        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H4E
        msg(4) = CUT_ZERO \ &H100
        msg(5) = CUT_ZERO Mod &H100

        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100

        ' Polling pauses while the write goes out, so it does not run into a poll or its reply on
        ' the line. In debug mode polling is already off and stays off.
        Dim polling As Boolean = Timer1.Enabled
        Timer1.Enabled = False
        TimeDelay(autosend_time)
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Timer1.Enabled = polling

        Exit Sub
sys_err:
    End Sub

    ''' <summary>
    ''' Rejects percentages above 50 with a message, then scales by 100. Example: 20 gives 2000 =
    ''' 0x07D0, sent as 0x07 and 0xD0 to register 0x0065. A negative entry passes the check, but its
    ''' Mod result cannot fit in a byte, so the error path skips the send.
    ''' </summary>
    Private Sub Button_range_v_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo sys_err
        Dim msg(5) As Byte
        Dim temp As Integer

        Dim value As Integer

        value = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的50%", 20)
        If value > 50 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        value = value * 100
        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H65
        msg(4) = value \ &H100
        msg(5) = value Mod &H100

        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:

    End Sub

    ''' <summary>
    ''' Follows the same steps as the voltage zero handler but writes register 0x0066.
    ''' </summary>
    Private Sub Button_range_i_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo sys_err
        Dim msg(5) As Byte
        Dim temp As Integer

        Dim value As Integer

        value = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的50%", 20)
        If value > 50 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        value = value * 100
        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H66
        msg(4) = value \ &H100
        msg(5) = value Mod &H100

        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error GoTo sys_err
        Dim msg(5) As Byte

        Dim temp As Integer

        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H64
        msg(4) = &H0
        msg(5) = &H2
        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100
        SerialPort1.Write(msg, 0, UBound(msg) + 1)
        Exit Sub
sys_err:

    End Sub

    ''' <summary>
    ''' The reply is stored in a Byte and compared with vbYes. The same variable is then reused as
    ''' the loop counter.
    ''' </summary>
    Private Sub Button_init_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo sys_err
        Dim a As Byte
        Dim msg(5) As Byte
        a = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")

        ' The init command is sent 5 times, 100 ms apart. DoEvents
        ' keeps the form responsive between sends.
        If a = vbYes Then
            init_write_failed = False
            For a = 0 To 4
                send_init_progarm()
                Thread.Sleep(100)
                Application.DoEvents()
            Next a
            ' If init_write_failed is True after the five sends, the form stays open and the list
            ' is kept. Otherwise, after a 300 ms pause, frmmain.ListView1 is cleared and this form
            ' closes.
            If init_write_failed Then Exit Sub
            Thread.Sleep(300)
            frmmain.ListView1.Clear()
            Me.Close()
        End If
        Exit Sub
sys_err:

    End Sub

    ''' <summary>
    ''' Writes the current vi_range to register 0x004B, high byte first. Values outside 0 to 65535
    ''' overflow and nothing is sent.
    ''' </summary>
    Private Sub Button_fbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_fbl.Click
        On Error GoTo sys_err
        Dim msg(5) As Byte

        Dim temp As Integer

        msg(0) = select_addr_value
        msg(1) = &H6
        msg(2) = &H0
        msg(3) = &H4B
        msg(4) = vi_range \ &H100
        msg(5) = vi_range Mod &H100

        temp = CRC16(msg, UBound(msg))
        ReDim Preserve msg(UBound(msg) + 2)
        msg(6) = temp Mod &H100
        msg(7) = temp \ &H100

        SerialPort1.Write(msg, 0, UBound(msg) + 1)

        Exit Sub
sys_err:
    End Sub

    Private Sub TextBox_fbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fbl.TextChanged

    End Sub

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

End Class
