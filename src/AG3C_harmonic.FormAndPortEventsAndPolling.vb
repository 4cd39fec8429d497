' Polls a meter over the serial port with Modbus-style function-3 read requests and decodes the
' replies into the form's measurement arrays and fields. Timer1_Tick sends a request chosen by
' flay_receive_static, and SerialPort_DataReceived uses the same flag to know which reply layout
' to expect. Tab changes, Button1 and Load set that flag, so the request sent and the parser used
' always match. A good reply sets flay_receive_error to 88; each tick checks that value and then
' resets it to 55, which is how missed replies are counted. Button handlers send single write or
' 0x5A command frames with the same CRC framing.
Imports System.IO.Ports
Partial Public Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the serial port's worker thread, not the UI thread. It reads everything buffered in
    ''' one call, checks the CRC and decodes fixed byte offsets for the current mode. If fewer bytes
    ''' than a full frame have arrived, nothing is read, so they stay buffered for the next event.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim com_num As Integer

        Dim totle_count, totle_count1, totle_count2, totle_count3 As Integer
        Dim read_bytes(), read_byte As Byte

        Dim mesg As String
        On Error GoTo err_handle
        ' Waits first so the rest of the reply frame can arrive before BytesToRead is sampled;
        ' Load derives send_delay_time from the baud rate.
        TimeDelay(send_delay_time)
        com_num = SerialPort1.BytesToRead
        ' Mode 0 requests 25 registers from register 10. The reply is address, function, byte
        ' count, 50 data bytes and 2 CRC bytes, which is 55 bytes, hence the test for more than
        ' 54.
        If flay_receive_static = 0 Then
            If com_num > 54 Then
                ReDim read_bytes(com_num - 1)
                mesg = ""
                SerialPort1.Read(read_bytes, 0, com_num)
                ' The CRC is taken from the last two bytes read, low byte first. CRC16 is given
                ' the index of the last byte it covers, matching how Timer1_Tick passes UBound.
                totle_count = read_bytes(com_num - 2) + read_bytes(com_num - 1) * 256

                ' Only a frame whose CRC matches is decoded. Setting 88 tells the next timer tick
                ' that this request was answered.
                If CInt(CRC16(read_bytes, com_num - 3)) = CInt(totle_count) Then
                    flay_receive_error = 88

                    ' Each register is a big-endian 16-bit word starting after the 3-byte header,
                    ' at bytes 3 and 4, then 5 and 6, and so on. Only indices 0 and 2 of these
                    ' arrays are written here.
                    V_array(0) = read_bytes(3) * 256 + read_bytes(4)
                    V_array(2) = read_bytes(5) * 256 + read_bytes(6)
                    I_array(0) = read_bytes(7) * 256 + read_bytes(8)

                    I_array(2) = read_bytes(9) * 256 + read_bytes(10)

                    P_ALL = read_bytes(11) * 256 + read_bytes(12)

                    ' Turns the unsigned word into a signed 16-bit value: bytes FF 38 give 65336,
                    ' which becomes 65336 - 65536 = -200.
                    If (P_ALL > 32767) Then P_ALL = P_ALL - 65536
                    Q_ALL = read_bytes(13) * 256 + read_bytes(14)

                    If (Q_ALL > 32767) Then Q_ALL = Q_ALL - 65536
                    S_ALL = read_bytes(15) * 256 + read_bytes(16)

                    If (S_ALL > 32767) Then S_ALL = S_ALL - 65536
                    PF_ALL = read_bytes(17) * 256 + read_bytes(18)

                    If (PF_ALL > 32767) Then PF_ALL = PF_ALL - 65536
                    F = read_bytes(19) * 256 + read_bytes(20)

                    ' -(65536 - x) is the same two's-complement conversion as x - 65536, so 0x8000
                    ' gives -32768.
                    P_array(0) = read_bytes(21) * 256 + read_bytes(22)
                    If (P_array(0) > 32767) Then P_array(0) = -(65536 - P_array(0))

                    P_array(2) = read_bytes(23) * 256 + read_bytes(24)
                    If (P_array(2) > 32767) Then P_array(2) = -(65536 - P_array(2))

                    Q_array(0) = read_bytes(25) * 256 + read_bytes(26)
                    If (Q_array(0) > 32767) Then Q_array(0) = -(65536 - Q_array(0))

                    Q_array(2) = read_bytes(27) * 256 + read_bytes(28)
                    If (Q_array(2) > 32767) Then Q_array(2) = -(65536 - Q_array(2))

                    ' Apparent-power words are kept unsigned, unlike P and Q.
                    S_array(0) = read_bytes(29) * 256 + read_bytes(30)
                    S_array(2) = read_bytes(31) * 256 + read_bytes(32)

                    PF_array(0) = read_bytes(33) * 256 + read_bytes(34)
                    If (PF_array(0) > 32767) Then PF_array(0) = -(65536 - PF_array(0))
                    PF_array(2) = read_bytes(35) * 256 + read_bytes(36)
                    If (PF_array(2) > 32767) Then PF_array(2) = -(65536 - PF_array(2))

                    ' Four bytes form a big-endian 32-bit counter. Because 256 ^ 3 uses ^, the
                    ' first term is a Double. Bytes 00 01 00 02 give 65536 + 2 = 65538. No sign
                    ' conversion is applied.
                    FKWH = read_bytes(37) * 256 ^ 3 + read_bytes(38) * 65536 + read_bytes(39) * 256 + read_bytes(40)
                    NKWH = read_bytes(41) * 256 ^ 3 + read_bytes(42) * 65536 + read_bytes(43) * 256 + read_bytes(44)
                    FKVAH = read_bytes(45) * 256 ^ 3 + read_bytes(46) * 65536 + read_bytes(47) * 256 + read_bytes(48)
                    NKVAH = read_bytes(49) * 256 ^ 3 + read_bytes(50) * 65536 + read_bytes(51) * 256 + read_bytes(52)

                    ' Builds the space-separated hex dump of the whole frame for the receive text
                    ' box.
                    For Each read_byte In read_bytes
                        mesg &= String.Format("{0:X2} ", read_byte)
                    Next

                    ' Invoke passes the update to the UI thread, because WinForms controls must
                    ' not be touched from the DataReceived thread.
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), mesg)
                End If

            End If
        ElseIf flay_receive_static = 1 Then
            ' Mode 1 expects an 8-byte reply to a write command, with the CRC at bytes 6 and 7. It
            ' is only displayed: no fields are decoded and flay_receive_error is not set.
            If com_num > 7 Then
                ReDim read_bytes(com_num - 1)
                mesg = ""
                SerialPort1.Read(read_bytes, 0, com_num)
                totle_count2 = read_bytes(6) + read_bytes(7) * 256

                ' The CRC covers bytes 0 through 5.
                If CRC16(read_bytes, 5) = totle_count2 Then

                    For Each read_byte In read_bytes
                        mesg &= String.Format("{0:X2} ", read_byte)
                    Next

                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), mesg)
                End If


            End If
        ElseIf flay_receive_static = 2 Then
            ' Mode 2 requests 33 registers, so the reply is 3 + 66 + 2 = 71 bytes, hence more than
            ' 70.
            If com_num > 70 Then
                ReDim read_bytes(com_num - 1)
                mesg = ""
                SerialPort1.Read(read_bytes, 0, com_num)
                totle_count = read_bytes(com_num - 2) + read_bytes(com_num - 1) * 256

                If CInt(CRC16(read_bytes, com_num - 3)) = CInt(totle_count) Then
                    flay_receive_error = 88
                    ' Copies the 33 registers into har_value_array indices 0 to 32 as unsigned
                    ' values.
                    For i = 0 To 32
                        har_value_array(i) = read_bytes(3 + 2 * i) * 256 + read_bytes(4 + 2 * i)
                    Next
                    For Each read_byte In read_bytes
                        mesg &= String.Format("{0:X2} ", read_byte)
                    Next

                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), mesg)
                End If

            End If
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 requests 24 registers from register 35, so the reply is 3 + 48 + 2 = 53
            ' bytes.
            If com_num > 52 Then
                ReDim read_bytes(com_num - 1)
                mesg = ""
                SerialPort1.Read(read_bytes, 0, com_num)
                totle_count = read_bytes(com_num - 2) + read_bytes(com_num - 1) * 256

                If CInt(CRC16(read_bytes, com_num - 3)) = CInt(totle_count) Then
                    flay_receive_error = 88

                    ' com_num is reused from here on as the running register index. Each register
                    ' k sits at bytes 3 + 2k and 4 + 2k.
                    com_num = 0

                    ' Each Step 2 loop runs twice, for tmp_i 0 and 2, taking two registers. The
                    ' ten loops plus four single reads into index 3 use exactly the 24 registers
                    ' requested, so the order of these blocks must follow the device's register
                    ' order.
                    For tmp_i = 0 To 2 Step 2
                        yu_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        If (yu_array(tmp_i) > 32767) Then yu_array(tmp_i) = -(65536 - yu_array(tmp_i))
                        com_num += 1
                    Next
                    For tmp_i = 0 To 2 Step 2
                        yi_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        If (yi_array(tmp_i) > 32767) Then yi_array(tmp_i) = -(65536 - yi_array(tmp_i))
                        com_num += 1
                    Next
                    For tmp_i = 0 To 2 Step 2
                        fu_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        com_num += 1
                    Next
                    For tmp_i = 0 To 2 Step 2
                        fi_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        com_num += 1
                    Next
                    For tmp_i = 0 To 2 Step 2
                        fp_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        If (fp_array(tmp_i) > 32767) Then fp_array(tmp_i) = -(65536 - fp_array(tmp_i))
                        com_num += 1
                    Next
                    ' Index 3 of fp_array, fq_array, fs_array and fpf_array takes one extra
                    ' register right after that array's pair.
                    fp_array(3) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                    If (fp_array(3) > 32767) Then fp_array(3) = -(65536 - fp_array(3))
                    com_num += 1
                    For tmp_i = 0 To 2 Step 2
                        fq_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        If (fq_array(tmp_i) > 32767) Then fq_array(tmp_i) = -(65536 - fq_array(tmp_i))
                        com_num += 1
                    Next
                    fq_array(3) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                    If (fq_array(3) > 32767) Then fq_array(3) = -(65536 - fq_array(3))
                    com_num += 1
                    For tmp_i = 0 To 2 Step 2
                        fs_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        com_num += 1
                    Next
                    fs_array(3) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                    com_num += 1
                    For tmp_i = 0 To 2 Step 2
                        fpf_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        If (fpf_array(tmp_i) > 32767) Then fpf_array(tmp_i) = -(65536 - fpf_array(tmp_i))
                        com_num += 1
                    Next
                    fpf_array(3) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                    If (fpf_array(3) > 32767) Then fpf_array(3) = -(65536 - fpf_array(3))
                    com_num += 1
                    For tmp_i = 0 To 2 Step 2
                        ' hu_array and hi_array, like fu_array, fi_array and fs_array, stay
                        ' unsigned. Only yu, yi, fp, fq and fpf are sign-converted.
                        hu_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        com_num += 1
                    Next
                    For tmp_i = 0 To 2 Step 2
                        hi_array(tmp_i) = read_bytes(3 + 2 * com_num) * 256 + read_bytes(4 + 2 * com_num)
                        com_num += 1
                    Next
                    For Each read_byte In read_bytes
                        mesg &= String.Format("{0:X2} ", read_byte)
                    Next

                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), mesg)
                End If

            End If
        End If

        ' Any runtime error in the handler, such as the port closing or an index out of range,
        ' jumps here and the frame is dropped silently.
        Exit Sub
err_handle:
    End Sub


    ''' <summary>
    ''' Toggles between the polling view and the debug view, using the button caption as the state.
    ''' Entering debug stops polling, switches the parser to mode 1, sends the write frame and keeps
    ''' the command buttons disabled while the blocking delays run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Width = 931
            Height = 508
            TabControl1.Height = 468
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            ' The mode is set before the write frame goes out, so its 8-byte echo is parsed by the
            ' mode 1 branch instead of the 55-byte one.
            flay_receive_static = 1
            ' Lets any reply still in flight from the last poll arrive before the write is sent.
            TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""


            send_mima_progarm()
            TimeDelay(autosend_time)

            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True
        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"
            Width = 931
            Height = 358
            TabControl1.Height = 328
            ' Going back resumes mode 0 polling on the timer.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Syncs the display radio buttons to flay_display_static, then sets the form size, the polling
    ''' mode and the timer for the chosen tab. flay_receive_arer is 0 on every tab except tab 4 when
    ''' its receive area is shown.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen

        If flay_display_static = 0 Then
            Me.RadioButton_jt.Checked = True
            Me.RadioButton_jt2.Checked = True
            Me.RadioButton_jt3.Checked = True
        ElseIf flay_display_static = 1 Then
            Me.RadioButton_dt.Checked = True
            Me.RadioButton_dt2.Checked = True
            Me.RadioButton_dt3.Checked = True
        End If
        ' Tab 0 polls the basic 25-register block in mode 0.
        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            Button1.Text = "产品调试、检验"
            Timer1.Enabled = True
            Width = 931
            Height = 358
            TabControl1.Height = 328
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then ' 读数

            ' Tab 1 switches to mode 2, so ticks read 33 registers starting at harm_reg.
            Width = 931
            Height = 378
            TabControl1.Height = 348
            flay_receive_arer = 0
            flay_receive_static = 2  ' 谐波电压电流含量
            Timer1.Enabled = True

        ElseIf TabControl1.SelectedIndex = 2 Then ' 读数
            ' Tab 2 switches to mode 3, reading 24 registers from register 35.
            Width = 931
            Height = 378
            TabControl1.Height = 348
            flay_receive_arer = 0
            flay_receive_static = 3 ' 谐波有效功率
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 3 Then
            ' Tab 3 keeps mode 0 polling with a larger form.
            Width = 881
            Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0
            flay_receive_static = 0
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 4 Then
            ' Tab 4 restarts the send and receive counters and clears the log, so the error count
            ' starts from zero.
            flay_receive_static = 0
            Timer1.Enabled = True
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            ' The receive-area caption decides the layout. A value of 55 in flay_receive_arer lets
            ' Timer1_Tick append each sent frame to RichTextBox_receive.
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Width = 543
                TabControl1.Height = 114
                Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = 55
                Width = 543
                TabControl1.Height = 274
                Height = 308
                Button_save_receive.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stops polling before closing, so a tick cannot write to a port that is being closed. Errors
    ''' are ignored.
    ''' </summary>
    Private Sub AG3C_harmonic_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo err_handle
        Timer1.Enabled = False
        TimeDelay(100)
        If (SerialPort1.IsOpen) Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Exit Sub
err_handle:
    End Sub



    ''' <summary>
    ''' Derives the poll interval and reply wait from the baud rate, resets the statistics,
    ''' configures the port from the com_* settings and starts polling in mode 0.
    ''' </summary>
    Private Sub AG3C_harmonic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim max_count As Integer
        max_count = 80
        ' At 9600 baud, 80 * 110 / 9600 is about 0.92, which times 200 is below 300, so the 300 ms
        ' floor applies. Slower rates give longer intervals.
        autosend_time = max_count * 110 / com_baud
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then autosend_time = 300

        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        ' At 9600 baud this is about 92 ms, which is kept. At 4800 baud it is about 183, which is
        ' over 100, so it is cut by 50 to about 133.
        send_delay_time = max_count * 11000 / com_baud
        If send_delay_time > 100 Then send_delay_time -= 50


        ' Maximums start low and minimums high, so the first real sample replaces both.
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

        ' Totals use a range ten times wider than the per-phase values.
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
        calt_all_count = 11

        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Button_save_receive.Enabled = False
        ' When flay_clat_static is set, the debug toggle is hidden and the form stays in reading
        ' mode.
        If flay_clat_static = True Then
            Button1.Visible = False
        End If

        Width = 931
        Height = 358
        TabControl1.Height = 328
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)
        ' The port is closed first because its name and settings cannot be changed while it is
        ' open.
        If (SerialPort1.IsOpen) Then
            SerialPort1.Close()

        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)
        ' Polling runs only if OpenPort left the port open.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub
    ''' <summary>
    ''' Sends one read request per tick for the current mode. In mode 1 no request is sent. It then
    ''' updates the send and error counters and can log the frame.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim com_num As Integer
        Dim send_buf(5) As Byte

        On Error GoTo err_handle


        ' With flay_display_static at 1, every tick blanks all measurement boxes.
        If flay_display_static = 1 Then

            TextBox_VA.Text = ""
            TextBox_VC.Text = ""
            TextBox_IA.Text = ""
            TextBox_IC.Text = ""
            TextBox_PA.Text = ""
            TextBox_PC.Text = ""
            TextBox_QA.Text = ""
            TextBox_QC.Text = ""
            TextBox_SA.Text = ""
            TextBox_SC.Text = ""

            TextBox_PFA.Text = ""
            TextBox_PFC.Text = ""
            TextBox_P.Text = ""
            TextBox_Q.Text = ""
            TextBox_S.Text = ""
            TextBox_PF.Text = ""
            TextBox_F.Text = ""
            TextBox_FKWH.Text = ""
            TextBox_NKWH.Text = ""
            TextBox_FKVAH.Text = ""

            TextBox_NKVAH.Text = ""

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


            TextBox_fua.Text = ""
            TextBox_fia.Text = ""
            TextBox_fpa.Text = ""
            TextBox_fqa.Text = ""
            TextBox_fsa.Text = ""
            TextBox_fpfa.Text = ""
            TextBox_hua.Text = ""
            TextBox_hia.Text = ""

            TextBox_fuc.Text = ""
            TextBox_fic.Text = ""
            TextBox_fpc.Text = ""
            TextBox_fqc.Text = ""
            TextBox_fsc.Text = ""
            TextBox_fpfc.Text = ""
            TextBox_huc.Text = ""
            TextBox_hic.Text = ""

            TextBox_fp.Text = ""
            TextBox_fq.Text = ""
            TextBox_fs.Text = ""
            TextBox_fpf.Text = ""

        End If


        ' Frame layout is address, function 3, start register high and low, register count high
        ' and low. Here it is register 10, count 25.
        If flay_receive_static = 0 Then
            send_buf(0) = select_addr_value
            send_buf(1) = 3

            send_buf(2) = 0
            send_buf(3) = 10
            send_buf(4) = 0
            send_buf(5) = 25

            ' The CRC covers indices 0 through 5. ReDim Preserve then grows the buffer to 8 bytes,
            ' keeping those six, and appends the CRC low byte then the high byte.
            com_num = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = com_num Mod 256
            send_buf(7) = com_num \ 256
            SerialPort1.Write(send_buf, 0, 8)
        ElseIf flay_receive_static = 2 Then
            send_buf(0) = select_addr_value
            send_buf(1) = 3

            ' harm_reg is split big-endian: 300 gives high byte 1 and low byte 44.
            send_buf(2) = harm_reg \ 256
            send_buf(3) = harm_reg Mod 256
            send_buf(4) = 0
            send_buf(5) = 33

            com_num = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = com_num Mod 256
            send_buf(7) = com_num \ 256
            SerialPort1.Write(send_buf, 0, 8)
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 asks for 24 registers from register 35, matching the parser's 53-byte frame.
            send_buf(0) = select_addr_value
            send_buf(1) = 3

            send_buf(2) = 0
            send_buf(3) = 35
            send_buf(4) = 0
            send_buf(5) = 24

            com_num = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = com_num Mod 256
            send_buf(7) = com_num \ 256
            SerialPort1.Write(send_buf, 0, 8)
        End If
        ' If no valid reply arrived since the last tick, the flag is not 88, and the box shows
        ' sends minus receives.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count += 1
        TextBox_send_count.Text = send_data_count
        ' Setting 55 arms the check: the reply handler must set 88 again before the next tick.
        flay_receive_error = 55


        ' Logs only on tab 4 with the receive area open, with the send number, the time and the
        ' hex bytes of send_buf.
        If (TabControl1.SelectedIndex = 4) And (flay_receive_arer = 55) Then
            Dim mesg As String
            mesg = ""
            For Each sendtime In send_buf
                mesg &= String.Format("{0:X2} ", sendtime)
            Next
            With RichTextBox_receive
                .Text &= "发送:第" & CStr(send_data_count) & " 次  " & CStr(Now.Hour) & ":" & CStr(Now.Minute) & ":" & CStr(Now.Second) & " " & mesg & vbCrLf
            End With
        End If
        Exit Sub
err_handle:
    End Sub



    ''' <summary>
    ''' Lets only digits, backspace (Chr 8) and '.' through, so the range boxes accept decimal
    ''' numbers.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Accepts only digits and backspace, because the interval is a whole number of milliseconds.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends a function-6 single-register write of 0x12 0x34 to register 9, with CRC. Button1 calls
    ''' it after switching to mode 1 so the 8-byte echo is recognised.
    ''' </summary>
    Sub send_mima_progarm()
        On Error GoTo err_handle
        Dim send_buf(5) As Byte
        Dim com_num As Integer

        send_buf(0) = select_addr_value
        send_buf(1) = 6
        send_buf(2) = 0
        send_buf(3) = 9
        send_buf(4) = &H12
        send_buf(5) = &H34

        com_num = CRC16(send_buf, UBound(send_buf))
        ReDim Preserve send_buf(7)
        send_buf(6) = com_num Mod 256
        send_buf(7) = com_num \ 256
        SerialPort1.Write(send_buf, 0, 8)
        Exit Sub
err_handle:
    End Sub

    ''' <summary>
    ''' While checked, the typed interval is used if it is between 20 and 10000 ms. Otherwise it
    ''' falls back to 200 ms with a prompt, and the box is locked. Unchecking always sets 200 ms,
    ''' not the value computed in Load.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        If CheckBox_sendtime.Checked = True Then


            Dim time_count As Integer
            time_count = Val(TextBox_sendtime.Text)

            If time_count > 19 And time_count < 10001 Then
                Timer1.Interval = time_count
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.OkOnly, "提示")
            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If

    End Sub

    ''' <summary>
    ''' Sends function 0x5A with sub-byte 0xC0 and zero data, CRC appended. The reply is only shown
    ''' if the parser is in mode 1.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo err_handle


        Dim send_buf(5) As Byte
        Dim com_num As Integer

        send_buf(0) = select_addr_value
        send_buf(1) = &H5A
        send_buf(2) = &HC0

        send_buf(3) = 0
        send_buf(4) = 0
        send_buf(5) = 0
        com_num = CRC16(send_buf, UBound(send_buf))
        ReDim Preserve send_buf(7)
        send_buf(6) = com_num Mod 256
        send_buf(7) = com_num \ 256
        SerialPort1.Write(send_buf, 0, 8)

        Exit Sub
err_handle:
    End Sub

    ''' <summary>
    ''' Clears only the receive hex display.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    ''' <summary>
    ''' Same frame as Button_zero, except the sub-byte is 0xC1.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo err_handle


        Dim send_buf(5) As Byte
        Dim com_num As Integer

        send_buf(0) = select_addr_value
        send_buf(1) = &H5A
        send_buf(2) = &HC1

        send_buf(3) = 0
        send_buf(4) = 0
        send_buf(5) = 0
        com_num = CRC16(send_buf, UBound(send_buf))
        ReDim Preserve send_buf(7)
        send_buf(6) = com_num Mod 256
        send_buf(7) = com_num \ 256
        SerialPort1.Write(send_buf, 0, 8)

        Exit Sub
err_handle:
    End Sub

End Class
