' Form handlers that reset the running max/min/average statistics and build short command frames
' sent over SerialPort1 to the device at select_addr_value. Each frame is the address, a function
' byte, register bytes and a value written high byte then low byte. A CRC16 is then appended low
' byte first. The statistics handlers reset shared fields (per-channel arrays and per-quantity
' scalars), and vi_range set by Button_fbl scales the percentage in Button2. Button_IP_INIT sends
' the send_mima_progarm22 frame and waits before its own frame. Input errors are caught with On
' Error GoTo, which mostly skips the send without a message.
Imports System.Math

Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

    ''' <summary>
    ''' Zeroes every displayed statistic and reseeds the accumulators so the next sample starts a
    ''' fresh window. The count box is refilled with calt_all_count, the window length fixed by the
    ''' checkbox handler.
    ''' </summary>
    Private Sub Button_clr_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        Dim i As Integer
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

        ' Channels 0 to 23 of the arrays back text boxes 1 to 24. Max starts at -32767 and min at
        ' 32767, so any sample inside that range replaces both on first comparison.
        For i = 0 To 23
            max_vi_value(i) = -32767
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next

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

        ' Totals use a range ten times wider (±327670) than the per-phase values above.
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

        ' Only this handler zeroes calt_count, so only the button restarts the sample counter
        ' itself.
        calt_count = 0
    End Sub

    ''' <summary>
    ''' Checking the box fixes the averaging window length and locks the text box, and unchecking
    ''' unlocks it and falls back to 100. Either way the accumulators are then reseeded.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim i As Integer
        Dim cacount As Integer

        If (CheckBox_en_calt_count.Checked = True) Then

            ' Val reads only a leading number, so text such as "abc" gives 0, fails the range test
            ' and becomes 10. For example, "50000" is accepted and "5" is replaced by 10.
            cacount = Val(TextBox_calt_count.Text)
            If (cacount > 9 And cacount < 3000001) Then
                calt_all_count = cacount
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到3000000之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' Unlike the clear button, max_vi_value starts at 0 here rather than -32767.
        For i = 0 To 23
            max_vi_value(i) = 0
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next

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

    End Sub

    ''' <summary>
    ''' Sends a calibration value given as a percentage of vi_range, using function byte 0xCE with
    ''' sub-byte 0xC3. For example, 50% with vi_range 5000 gives tx_int 2500, sent as bytes 0x09 and
    ''' 0xC4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim crc_value As Integer
        Dim u_inputvalue As Double
        Dim tx_byte(5) As [Byte]
        Dim tx_int As Integer
        On Error GoTo send_end
        ' A non-numeric entry, or Cancel (empty string), fails the conversion to Double and jumps
        ' to send_end, so nothing is sent.
        u_inputvalue = InputBox("请输入额定值的百分比", _
            "请输入校准值，最大额定值的100%", 50)
        ' Assigning the Double product to an Integer rounds it. A result above 65535 makes the
        ' high byte exceed 255, raising an overflow that also skips the send.
        tx_int = u_inputvalue * vi_range / 100
        tx_byte(0) = select_addr_value
        tx_byte(1) = &HCE
        tx_byte(2) = &HC3
        tx_byte(3) = 0
        tx_byte(4) = tx_int \ 256
        tx_byte(5) = tx_int Mod 256

        ' The CRC is computed on the six-byte frame before ReDim Preserve grows it to eight,
        ' keeping bytes 0 to 5 unchanged.
        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        ' The low CRC byte goes first at index 6 and the high byte at index 7.
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

send_end:
    End Sub

    ''' <summary>
    ''' Sends the 0xCE/0xC4 command with no user input. fbl_value is never assigned here, so bytes 3
    ''' to 5 all go out as 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim crc_value As Integer
        Dim fbl_value As Byte

        Dim tx_byte(5) As [Byte]

        Dim tx_value(3) As Double

        On Error GoTo begin_read_vi_end

        tx_byte(0) = select_addr_value
        tx_byte(1) = &HCE
        tx_byte(2) = &HC4
        tx_byte(3) = 0
        tx_byte(4) = 0
        tx_byte(5) = fbl_value

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

begin_read_vi_end:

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
    ''' Mid is 1-based, so this tests the second character of select_produce_name. For a name whose
    ''' second letter is "U", the current range mirrors the voltage range.
    ''' </summary>
    Private Sub TextBox_vrange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vrange.TextChanged
        If Mid(select_produce_name, 2, 1) = "U" Then
            ' Setting the current box fires its own handler, but that handler copies only when the
            ' letter is "I", so the update does not bounce back.
            TextBox_irange.Text = TextBox_vrange.Text
        End If
    End Sub

    Private Sub TextBox_irange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_irange.TextChanged
        If Mid(select_produce_name, 2, 1) = "I" Then
            TextBox_vrange.Text = TextBox_irange.Text
        End If
    End Sub

    ''' <summary>
    ''' Writes value 0x1234 to register 0x0009 in the layout of a Modbus function 6 (write single
    ''' register) request. Button_IP_INIT calls it before its own frame.
    ''' </summary>
    Public Sub send_mima_progarm22()
        Dim crc_value As Integer

        Dim tx_byte(5) As [Byte]


        On Error GoTo send_mima_end

        tx_byte(0) = select_addr_value
        tx_byte(1) = &H6
        tx_byte(2) = &H0
        tx_byte(3) = &H9
        tx_byte(4) = &H12
        tx_byte(5) = &H34

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

send_mima_end:
    End Sub

    ''' <summary>
    ''' On Error is set before anything runs, so a failure in the prior send or the delay also skips
    ''' the 0x5A/0xD7 frame.
    ''' </summary>
    Private Sub Button_IP_INIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_IP_INIT.Click
        On Error GoTo ip_init_end
        Dim crc_value As Integer

        Dim tx_byte(5) As [Byte]

        ' The prior frame goes first, and TimeDelay(1000) separates it from the next frame so the
        ' two are not written back to back.
        send_mima_progarm22()
        TimeDelay(1000)

        ' Uses function byte 0x5A with 0xD7, followed by 0x00 and the same 0x1234 value bytes as
        ' the prior frame.
        tx_byte(0) = select_addr_value
        tx_byte(1) = &H5A
        tx_byte(2) = &HD7
        tx_byte(3) = &H0
        tx_byte(4) = &H12
        tx_byte(5) = &H34

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

ip_init_end:
    End Sub

    ''' <summary>
    ''' Writes value 0 to register 100. Button5 and Button7 write 1 and 2 to the same register.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim crc_value As Integer

        Dim tx_byte(5) As [Byte]


        On Error GoTo pa_end

        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = 100
        tx_byte(4) = 0
        tx_byte(5) = 0

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据
        ' Exit Sub keeps the normal path from falling into the handler below, which shows the
        ' error text only when a failure occurs.
        Exit Sub

pa_end:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub

    ''' <summary>
    ''' Same register 100 write as Button6, with value 1.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim crc_value As Integer

        Dim tx_byte(5) As [Byte]


        On Error GoTo pb_end

        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = 100
        tx_byte(4) = 0
        tx_byte(5) = 1

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据
        Exit Sub

pb_end:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub

    ''' <summary>
    ''' Keeps the voltage and current channel counts summing to flay_v_i. For example, with flay_v_i
    ''' = 8, typing 3 gives 5 current channels, and typing 10 clamps to 8 and 0.
    ''' </summary>
    Private Sub TextBox_v_channl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_v_channl.TextChanged
        v_channal = Val(TextBox_v_channl.Text)
        If (v_channal > flay_v_i) Then
            v_channal = flay_v_i
            i_channal = 0
            ' Writing the current box fires its handler, which recomputes voltage as flay_v_i
            ' minus current and arrives at the same value.
            TextBox_v_channl.Text = v_channal
            TextBox_i_channl.Text = i_channal
        Else
            i_channal = flay_v_i - v_channal
            TextBox_i_channl.Text = i_channal
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the voltage handler, with current as the entered side and voltage as the
    ''' complement.
    ''' </summary>
    Private Sub TextBox_i_channl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_i_channl.TextChanged
        i_channal = Val(TextBox_i_channl.Text)
        If (i_channal > flay_v_i) Then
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
    ''' Writes two consecutive registers starting at 76 in the layout of a Modbus function 16
    ''' request: a register count of 2, a byte count of 4, then each value as a zero high byte and
    ''' its low byte.
    ''' </summary>
    Private Sub Button_set_channal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_set_channal.Click
        Dim crc_value As Integer
        Dim tx_byte(10) As [Byte]
        On Error GoTo send_end

        tx_byte(0) = select_addr_value
        tx_byte(1) = 16
        tx_byte(2) = 0
        tx_byte(3) = 76
        tx_byte(4) = 0
        tx_byte(5) = 2
        tx_byte(6) = 4
        tx_byte(7) = 0
        ' Val results above 255 cannot fit a Byte and raise an overflow, which jumps to send_end
        ' and sends nothing.
        tx_byte(8) = Val(TextBox_v_channl.Text)
        tx_byte(9) = 0
        tx_byte(10) = Val(TextBox_i_channl.Text)

        ' This frame is eleven bytes before the CRC, so the array grows to thirteen and all
        ' thirteen are written.
        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(12)
        tx_byte(11) = crc_value Mod 256
        tx_byte(12) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 13) '//发数据

send_end:

    End Sub

    ''' <summary>
    ''' Writes the zero-suppression value to register 78. The default 50 goes out as 0x00 and 0x32.
    ''' </summary>
    Private Sub Button_CUT_ZERO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CUT_ZERO.Click
        Dim crc_value As Integer
        Dim u_inputvalue As Integer
        Dim tx_byte(5) As [Byte]

        On Error GoTo send_end
        u_inputvalue = InputBox("请输入零点屏蔽值", _
            "请输入输入零点屏蔽值", 50)

        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = 78
        ' Negative input, or input above 65535, gives a high byte outside 0 to 255, which
        ' overflows and skips the send.
        tx_byte(4) = u_inputvalue \ 256
        tx_byte(5) = u_inputvalue Mod 256

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

send_end:

    End Sub

    ''' <summary>
    ''' Writes a range zero point, given as a percentage, to register 0x65 (101), scaled by 100. For
    ''' example, 20 becomes 2000, sent as 0x07 and 0xD0.
    ''' </summary>
    Private Sub Button_range_v_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range_v_zero.Click
        Dim crc_value As Integer
        Dim u_inputvalue As Double
        Dim newinputvalue As Integer
        Dim tx_byte(5) As [Byte]
        On Error GoTo send_end
        u_inputvalue = InputBox("请输入量程零点的百分比", _
            "请输入校准值，最大额定值的80%", 20)
        ' Only the upper limit is checked. A negative percentage passes here but overflows the
        ' high byte below, so nothing is sent.
        If u_inputvalue > 80 Then
            MsgBox("输入错误")
            GoTo send_end
        End If
        newinputvalue = u_inputvalue * 100
        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = &H65
        tx_byte(4) = newinputvalue \ 256
        tx_byte(5) = newinputvalue Mod 256

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

send_end:

    End Sub

    ''' <summary>
    ''' Same as the voltage zero handler but targets register 102. The same 80% limit and ×100
    ''' scaling apply.
    ''' </summary>
    Private Sub Button_range_i_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range_i_zero.Click
        Dim crc_value As Integer
        Dim u_inputvalue As Double
        Dim newinputvalue As Integer
        Dim tx_byte(5) As [Byte]
        On Error GoTo send_end
        u_inputvalue = InputBox("请输入量程零点的百分比", _
            "请输入校准值，最大额定值的80%", 20)
        If u_inputvalue > 80 Then
            MsgBox("输入错误")
            GoTo send_end
        End If
        newinputvalue = u_inputvalue * 100

        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = 102
        tx_byte(4) = newinputvalue \ 256
        tx_byte(5) = newinputvalue Mod 256

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

send_end:

    End Sub

    ''' <summary>
    ''' Same register 100 write as Button6, with value 2.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim crc_value As Integer

        Dim tx_byte(5) As [Byte]


        On Error GoTo pa_end

        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = 100
        tx_byte(4) = 0
        tx_byte(5) = 2

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据
        Exit Sub

pa_end:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub

    ''' <summary>
    ''' Writes vi_range to register 75, and the new value also changes the scaling used later by
    ''' Button2.
    ''' </summary>
    Private Sub Button_fbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_fbl.Click
        Dim crc_value As Integer
        Dim temp As Integer
        Dim tx_byte(5) As [Byte]


        On Error GoTo pa_end

        temp = TextBox_fbl.Text
        ' Values of 999 or below leave vi_range unchanged, so the previous range is what gets
        ' sent. For example, 5000 replaces it and goes out as 0x13 and 0x88.
        If temp > 999 Then
            vi_range = temp
        End If

        tx_byte(0) = select_addr_value
        tx_byte(1) = 6
        tx_byte(2) = 0
        tx_byte(3) = 75
        ' vi_range is updated before this point, so a value above 65535 still changes it even
        ' though the byte overflow then skips the send.
        tx_byte(4) = vi_range \ 256
        tx_byte(5) = vi_range Mod 256

        crc_value = CRC16(tx_byte, UBound(tx_byte))
        ReDim Preserve tx_byte(7)
        tx_byte(6) = crc_value Mod 256
        tx_byte(7) = crc_value \ 256

        Me.SerialPort1.Write(tx_byte, 0, 8) '//发数据

pa_end:
    End Sub

    Private Sub TextBox_fbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fbl.TextChanged

    End Sub
End Class
