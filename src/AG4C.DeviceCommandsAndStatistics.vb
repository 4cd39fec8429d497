' Button handlers for a form that clears its running statistics and serial counters, manages the
' receive text area, and sends command frames to a device over SerialPort1. Every frame is built
' the same way: the device address from select_addr_value, a function code and a payload, followed
' by a CRC16 value. ReDim Preserve grows the array to hold that value, which is stored low byte
' first, then high byte. Several handlers stop Timer1 around their writes, and flay_receive_static
' decides whether the timer is turned back on afterwards. Errors are caught with On Error; most
' handlers then either show the message or end silently with nothing sent.
Imports System.Threading

Partial Public Class AG4C
    Inherits System.Windows.Forms.Form

    Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)    '声明一个给TextBox赋值的 ’委托

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click

        ' Zeroes all 51 displayed statistics: a max, a min and an average for each of 17
        ' quantities. The Integer 0 is converted to the text "0".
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

        ' The backing fields restart with each min at a high start value and each max at a low
        ' one, while the averages and running sums (all_*) go to 0. Currents and voltages start
        ' their max at 0.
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


        ' The per-phase P and Q fields, and later the totals and PF, start their max at a negative
        ' value rather than 0.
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

        ' The totals P, Q and S use starts ten times wider (327670) than the per-phase fields,
        ' except min_q_value, which keeps 32767.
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
        ' calt_count goes back to 0 together with the sums and averages.
        calt_count = 0
    End Sub

    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        ' Stops Timer1, then waits 100 ms and runs a DoEvents pass so ticks do not run while the
        ' counters are cleared. The timer is turned back on at the end.
        Timer1.Enabled = False
        Thread.Sleep(100)
        System.Windows.Forms.Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True


    End Sub

    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim S As New SaveFileDialog
        S.DefaultExt = "*.txt"                                           ''保存文本文件的默认扩展名设置
        S.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"            ''保存文件的类型设置。
        ' Saves only when the dialog returns OK and the name is non-empty. PlainText writes the
        ' text without formatting.
        If (S.ShowDialog = Windows.Forms.DialogResult.OK And S.FileName.Length > 0) Then     ''判断ShowDialog的返回值=OK
            RichTextBox_receive.SaveFile(S.FileName, Windows.Forms.RichTextBoxStreamType.PlainText)     ''保存文本文件
        End If

    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""      ''清空接收区文本

    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        ' The button's own caption holds the toggle state. Opening sets flay_receive_arer to 55,
        ' enlarges the window, clears the counters and the receive text, and enables saving.
        ' Closing sets it to 0, shrinks the window and disables saving. A caption other than these
        ' two changes nothing.
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            flay_receive_arer = 55
            Me.Width = 543 '设置主窗体整体显示宽度
            Me.TabControl1.Height = 274 '设置选项卡显示高度
            Me.Height = 308 '设置主窗体整体显示高度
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
            Me.Width = 543 '设置主窗体整体显示宽度
            Me.TabControl1.Height = 114 '设置选项卡显示高度
            Me.Height = 137 '设置主窗体整体显示高度
            Button_save_receive.Enabled = False
        End If

    End Sub

    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        Dim crc16_value As Integer
        ' The six-byte body is the address, 206, sub-code 203 and three zero bytes. With the CRC
        ' the frame is eight bytes.
        Dim send_data(5) As Byte
        Dim tmp_value(3) As Double
        On Error GoTo Err
        ' Sends only when PF_ALL lies strictly between 4500 and 5500: 5000 passes, 4500 does not.
        ' Otherwise the user is told to set up the phase calibration point first.
        If PF_ALL > 4500 And PF_ALL < 5500 Then
            send_data(0) = select_addr_value
            send_data(1) = 206 '功能码
            send_data(2) = 203
            send_data(3) = 0
            send_data(4) = 0
            send_data(5) = 0
            ' CRC16 receives the array and its upper bound before the array grows, so the two
            ' checksum slots are not yet part of it.
            crc16_value = CRC16(send_data, UBound(send_data))
            ReDim Preserve send_data(7)
            ' The low byte goes first: a CRC of 4660 (0x1234) gives 52 (0x34) here and 18 (0x12)
            ' in the next byte.
            send_data(6) = crc16_value Mod 256
            send_data(7) = crc16_value \ 256
            SerialPort1.Write(send_data, 0, 8)
        Else
            MsgBox("请确保相位校准在60°,0.5L", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")

        End If
        Exit Sub
Err:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub
    ''' <summary>
    ''' Sends the eight-byte command 206 with sub-code 212. Button_init calls it repeatedly.
    ''' </summary>
    Sub send_init_progarm()
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        send_data(0) = select_addr_value
        send_data(1) = 206 '功能码
        send_data(2) = 212
        send_data(3) = 0
        send_data(4) = 0
        send_data(5) = 0
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub

    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        Dim crc16_value As Integer
        Dim msgboxresult As Byte
        Dim i As Byte
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' msgboxresult is a Byte that holds the MsgBoxResult value; only Yes sends anything.
        msgboxresult = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If msgboxresult = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            ' Sends the command five times (i = 0 to 4), waiting 100 ms and pumping UI events
            ' after each send. An error in any send ends the loop silently through Err.
            For i = 0 To 4
                send_init_progarm()
                Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
            Next
        End If
        Exit Sub
Err:
    End Sub

    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click
        Dim crc16_value As Integer
        Dim msgboxresult As Integer
        Dim send_data(22) As Byte
        On Error GoTo Err
        msgboxresult = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If msgboxresult = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            ' Uses function &H10 with start register 0x0021, 8 registers and 16 data bytes, all
            ' zero. The 7 header bytes plus 16 data bytes make 23, and the 2 CRC bytes bring the
            ' write to 25.
            send_data(0) = select_addr_value
            send_data(1) = &H10 '功能码
            send_data(2) = &H0
            send_data(3) = &H21
            send_data(4) = &H0
            send_data(5) = &H8
            send_data(6) = &H10
            send_data(7) = &H0
            send_data(8) = &H0
            send_data(9) = &H0
            send_data(10) = &H0
            send_data(11) = &H0
            send_data(12) = &H0
            send_data(13) = &H0
            send_data(14) = &H0
            send_data(15) = &H0
            send_data(16) = &H0
            send_data(17) = &H0
            send_data(18) = &H0
            send_data(19) = &H0
            send_data(20) = &H0
            send_data(21) = &H0
            send_data(22) = &H0

            crc16_value = CRC16(send_data, UBound(send_data))
            ReDim Preserve send_data(24)
            send_data(23) = crc16_value Mod 256
            send_data(24) = crc16_value \ 256
            SerialPort1.Write(send_data, 0, 25)
        End If
        Exit Sub
Err:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub

    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init_energy.Click
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' Sends function &H5A with sub-code &HC8 and three bytes of &H18. Any error is dropped
        ' silently.
        send_data(0) = select_addr_value
        send_data(1) = &H5A '功能码
        send_data(2) = &HC8
        send_data(3) = &H18
        send_data(4) = &H18
        send_data(5) = &H18
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)

        Exit Sub
Err:
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' Same frame as Button_gain0_Click except for the last body byte, which is 1 here and 0
        ' there.
        send_data(0) = select_addr_value
        send_data(1) = &H5A '功能码
        send_data(2) = &HCD
        send_data(3) = &H0
        send_data(4) = &H0
        send_data(5) = &H1
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        send_data(0) = select_addr_value
        send_data(1) = &H5A '功能码
        send_data(2) = &HCD
        send_data(3) = &H0
        send_data(4) = &H0
        send_data(5) = &H0
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub

    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        ' Moves the caret to the end after every change so the box keeps showing the newest text.
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()

    End Sub

    Private Sub RadioButton_VC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_VC.CheckedChanged

    End Sub

    Private Sub Button_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range.Click
        Dim crc16_value As Integer
        Dim vrange As Integer
        Dim irange As Integer
        Dim send_data(10) As Byte
        On Error GoTo Err
        ' Val reads the leading number and gives 0 for non-numeric text. Each range goes out as
        ' two bytes, high byte first: 1000 gives 3 and 232. A value above 65535 or below 0 does
        ' not fit a byte, so it jumps to Err and nothing is sent.
        vrange = Val(TextBox_vrange.Text)
        irange = Val(TextBox_irange.Text)
        send_data(0) = select_addr_value
        ' Function 16 writes 2 registers starting at 0x0053 (83), with a byte count of 4. Adding
        ' the CRC makes 13 bytes.
        send_data(1) = 16
        send_data(2) = 0
        send_data(3) = 83
        send_data(4) = 0
        send_data(5) = 2
        send_data(6) = 4
        send_data(7) = vrange \ 256
        send_data(8) = vrange Mod 256
        send_data(9) = irange \ 256
        send_data(10) = irange Mod 256
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(12)
        send_data(11) = crc16_value Mod 256
        send_data(12) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 13)
        Exit Sub
Err:
    End Sub

    '零点
    Private Sub Button_CUT_ZERO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CUT_ZERO.Click
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        Dim cuont As Integer
        On Error GoTo Err
        Call TimeDelay(autosend_time)
        ' Timer1 stays off from here until the write below has gone out, or until Err, which
        ' turns it back on in reading mode.
        Timer1.Enabled = False
        TextBoxRecieve.Text = ""
        send_mima_progarm()
        ' The InputBox text is converted to Integer. Cancel or non-numeric text raises an error,
        ' and Err then only restores Timer1 if flay_receive_static is 0.
        cuont = InputBox("请输入零点屏蔽值", "请输入输入零点屏蔽值", 50)
        send_data(0) = select_addr_value   '地址码
        ' Function 6 writes register 0x004E with the value high byte first, so 50 gives 0 and 50.
        ' A value above 65535 overflows the byte and jumps to Err.
        send_data(1) = &H6 '功能码
        send_data(2) = &H0
        send_data(3) = &H4E
        send_data(4) = cuont \ 256
        send_data(5) = cuont Mod 256
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Timer1.Enabled = True
        Exit Sub
Err:
        If flay_receive_static = 0 Then Timer1.Enabled = True
    End Sub

    '电流清道(1-8)
    Private Sub Button_eng_cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_eng_cls.Click
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' Unlike Button_CUT_ZERO, this handler stops the timer before the first delay. It runs
        ' send_mima_progarm with an autosend_time delay before and after, then writes 0 to
        ' register 0x0080 with function 6.
        Timer1.Enabled = False
        Call TimeDelay(autosend_time)
        '====验证密码====================
        TextBoxRecieve.Text = ""
        send_mima_progarm()
        Call TimeDelay(autosend_time)
        send_data(0) = select_addr_value   '地址码
        send_data(1) = &H6 '功能码
        send_data(2) = &H0
        send_data(3) = &H80
        send_data(4) = 0
        send_data(5) = 0
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        ' Timer1 comes back only when flay_receive_static is 0.
        If flay_receive_static = 0 Then Timer1.Enabled = True
        Exit Sub
Err:
    End Sub

    Private Sub Button_SAMPLE_TIME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SAMPLE_TIME.Click
        Dim crc16_value As Integer
        Dim valued As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' Only the low byte of the entry is sent, with the high byte fixed at 0: 300 becomes 300
        ' Mod 256 = 44. Empty input (the default) or Cancel fails the conversion and jumps to Err.
        ' The target is register 0x004F.
        valued = InputBox("请输入响应时间", "请输入响应时间", "")
        send_data(0) = select_addr_value
        send_data(1) = &H6
        send_data(2) = &H0
        send_data(3) = &H4F
        send_data(4) = &H0
        send_data(5) = valued Mod 256
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub

    '校准
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim crc16_value As Integer
        Dim valued As Double
        Dim cuont As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' The percentage is multiplied by 100 and converted to an Integer, which rounds the
        ' fraction: 50 gives 5000, sent as 19 and 136, and 12.345 gives 1234. Entries above 655.35
        ' overflow the byte and jump to Err.
        valued = InputBox("请输入额定值的百分比", "请输入校准值，最大额定值的100%", 50)
        cuont = valued * 100
        send_data(0) = select_addr_value
        ' &HCE is 206, the same function code used by the phase and init commands, here with
        ' sub-code &HC3.
        send_data(1) = &HCE  '功能码
        send_data(2) = &HC3
        send_data(3) = &H0
        send_data(4) = cuont \ 256
        send_data(5) = cuont Mod 256
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        ' Button6, Button5 and Button7 use function 6 to write 0, 1 and 2 to register 0x0064.
        ' Their frames differ only in that last body byte.
        send_data(0) = select_addr_value
        send_data(1) = &H6
        send_data(2) = &H0
        send_data(3) = &H64
        send_data(4) = &H0
        send_data(5) = &H0
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        send_data(0) = select_addr_value
        send_data(1) = &H6
        send_data(2) = &H0
        send_data(3) = &H64
        send_data(4) = &H0
        send_data(5) = &H1
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim crc16_value As Integer
        Dim send_data(5) As Byte
        On Error GoTo Err
        send_data(0) = select_addr_value
        send_data(1) = &H6
        send_data(2) = &H0
        send_data(3) = &H64
        send_data(4) = &H0
        send_data(5) = &H2
        crc16_value = CRC16(send_data, UBound(send_data))
        ReDim Preserve send_data(7)
        send_data(6) = crc16_value Mod 256
        send_data(7) = crc16_value \ 256
        SerialPort1.Write(send_data, 0, 8)
        Exit Sub
Err:
    End Sub
End Class
