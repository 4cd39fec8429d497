' Polls a metering device over SerialPort1, shows its readings, and sends short fixed command
' frames. Timer1_Tick writes an 8-byte request with a CRC16 appended low byte first.
' SerialPort_DataReceived runs on the port's event thread. It checks the reply CRC, unpacks
' big-endian 16-bit words into shared fields such as V_array, P_ALL and TEMP, and passes a hex
' dump to the UI thread through Invoke. flay_receive_static selects the parser: 0 for the long
' polling reply, 1 for the short replies of debug mode, which Button1 enters while stopping the
' timer. flay_receive_error links both sides: a valid long reply sets 88 and each tick resets it
' to 55 after sending.
Partial Public Class AP4B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler consumes the buffer only once enough bytes for a whole reply are waiting. With
    ''' fewer, nothing is read, so a later DataReceived event sees the accumulated bytes. Any
    ''' runtime error jumps to err1 and the event ends without a report.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        On Error GoTo err1
        ' Pauses before sampling BytesToRead so more of the frame can arrive. send_delay_time is
        ' derived from the baud rate in AP4B_Load.
        TimeDelay(send_delay_time)
        Dim receive_byte_count As Integer = SerialPort1.BytesToRead
        Dim confirm_crc16 As Integer
        Dim receive_byte As Byte
        If (flay_receive_static = 0) Then
            ' The polling reply needs at least 57 bytes: three header bytes at 0–2, 52 data bytes
            ' at 3–54 and the CRC at 55–56. Bytes past index 56 are read and dumped but not
            ' parsed.
            If (receive_byte_count > (56)) Then
                Dim ReceivedData(receive_byte_count - 1) As Byte
                Dim MyString As String = ""

                SerialPort1.Read(ReceivedData, 0, receive_byte_count)
                ' The received CRC is stored low byte first, as the request frames append theirs.
                ' CRC16 is given the last covered index (54), the same UBound convention the
                ' senders use, so bytes 0–54 are checked.
                confirm_crc16 = (ReceivedData(55) + ReceivedData(56) * 256)
                If (confirm_crc16 = CRC16(ReceivedData, 54)) Then
                    ' Timer1_Tick skips its error-count refresh while it sees 88, then resets the
                    ' flag to 55.
                    flay_receive_error = 88

                    ' Each value is a big-endian word: bytes 0x01 0xF4 give 1*256+244 = 500.
                    V_array(0) = ReceivedData(3) * 256 + ReceivedData(4)
                    V_array(1) = ReceivedData(5) * 256 + ReceivedData(6)
                    V_array(2) = ReceivedData(7) * 256 + ReceivedData(8)
                    I_array(0) = ReceivedData(9) * 256 + ReceivedData(10)
                    I_array(1) = ReceivedData(11) * 256 + ReceivedData(12)
                    I_array(2) = ReceivedData(13) * 256 + ReceivedData(14)
                    P_ALL = ReceivedData(15) * 256 + ReceivedData(16)
                    If (P_ALL > 32767) Then
                        P_ALL = P_ALL - 65536
                    End If
                    Q_ALL = ReceivedData(17) * 256 + ReceivedData(18)
                    If (Q_ALL > 32767) Then
                        Q_ALL = Q_ALL - 65536
                    End If
                    S_ALL = ReceivedData(19) * 256 + ReceivedData(20)
                    If (S_ALL > 32767) Then
                        S_ALL = S_ALL - 65536
                    End If
                    PF_ALL = ReceivedData(21) * 256 + ReceivedData(22)
                    If (PF_ALL > 32767) Then
                        PF_ALL = PF_ALL - 65536
                    End If
                    F = ReceivedData(23) * 256 + ReceivedData(24)
                    P_array(0) = ReceivedData(25) * 256 + ReceivedData(26)
                    If (P_array(0) > 32767) Then
                        ' 0 - (65536 - x) equals x - 65536, so this is the same signed conversion
                        ' used for the totals.
                        P_array(0) = 0 - (65536 - P_array(0))
                    End If
                    P_array(1) = ReceivedData(27) * 256 + ReceivedData(28)
                    If (P_array(1) > 32767) Then
                        P_array(1) = 0 - (65536 - P_array(1))
                    End If
                    P_array(2) = ReceivedData(29) * 256 + ReceivedData(30)
                    If (P_array(2) > 32767) Then
                        P_array(2) = 0 - (65536 - P_array(2))
                    End If
                    Q_array(0) = ReceivedData(31) * 256 + ReceivedData(32)
                    If (Q_array(0) > 32767) Then
                        Q_array(0) = 0 - (65536 - Q_array(0))
                    End If
                    Q_array(1) = ReceivedData(33) * 256 + ReceivedData(34)
                    If (Q_array(1) > 32767) Then
                        Q_array(1) = 0 - (65536 - Q_array(1))
                    End If
                    Q_array(2) = ReceivedData(35) * 256 + ReceivedData(36)
                    If (Q_array(2) > 32767) Then
                        Q_array(2) = 0 - (65536 - Q_array(2))
                    End If
                    S_array(0) = ReceivedData(37) * 256 + ReceivedData(38)
                    S_array(1) = ReceivedData(39) * 256 + ReceivedData(40)
                    S_array(2) = ReceivedData(41) * 256 + ReceivedData(42)
                    PF_array(0) = ReceivedData(43) * 256 + ReceivedData(44)
                    If (PF_array(0) > 32767) Then
                        PF_array(0) = 0 - (65536 - PF_array(0))
                    End If
                    PF_array(1) = ReceivedData(45) * 256 + ReceivedData(46)
                    If (PF_array(1) > 32767) Then
                        PF_array(1) = 0 - (65536 - PF_array(1))
                    End If
                    PF_array(2) = ReceivedData(47) * 256 + ReceivedData(48)
                    If (PF_array(2) > 32767) Then
                        PF_array(2) = 0 - (65536 - PF_array(2))
                    End If
                    TEMP = ReceivedData(49) * 256 + ReceivedData(50)
                    If (TEMP > 32767) Then
                        TEMP = 0 - (65536 - TEMP)
                    End If
                    INPUT_TYPE = ReceivedData(51) * 256 + ReceivedData(52)
                    If (INPUT_TYPE > 32767) Then
                        INPUT_TYPE = 0 - (65536 - INPUT_TYPE)
                    End If
                    INPUT_RANGE = ReceivedData(53) * 256 + ReceivedData(54)
                    If (INPUT_RANGE > 32767) Then
                        INPUT_RANGE = 0 - (65536 - INPUT_RANGE)
                    End If

                    ' The dump covers every byte read, including any after the CRC.
                    For Each receive_byte In ReceivedData
                        MyString += String.Format("{0:X2} ", receive_byte)
                    Next
                    ' DataReceived runs off the UI thread, so the text reaches
                    ' RecieveRefreshMethod through Invoke on TextBoxRecieve rather than by setting
                    ' the control here.
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {MyString})
                End If
                ' A frame with a bad CRC has already been read, so it is dropped and does not
                ' linger in the buffer.
                Exit Sub
            End If

        ElseIf (flay_receive_static = 1) Then

            ' Short replies need at least 8 bytes: six payload bytes and a CRC at 6–7 covering
            ' indices 0–5.
            If (receive_byte_count > (7)) Then
                Dim ReceivedData(receive_byte_count - 1) As Byte
                Dim MyString As String = ""

                SerialPort1.Read(ReceivedData, 0, receive_byte_count)
                confirm_crc16 = (ReceivedData(6) + ReceivedData(7) * 256)
                If (confirm_crc16 = CRC16(ReceivedData, 5)) Then
                    ' Only replies whose bytes 1 and 3 are 90 (the value AscW("Z") puts in byte 1
                    ' of the command frames) and whose byte 2 is 209 or 210 update flay_read_pwm
                    ' and the big-endian pwm_value. Other valid short replies are only dumped.
                    If (ReceivedData(1) = 90 And ReceivedData(3) = 90 And (ReceivedData(2) = 209 Or ReceivedData(2) = 210)) Then
                        flay_read_pwm = ReceivedData(2)
                        pwm_value = ReceivedData(4) * 256 + ReceivedData(5)
                    End If
                    For Each receive_byte In ReceivedData
                        MyString += String.Format("{0:X2} ", receive_byte)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {MyString})
                End If
            End If
        End If

        Exit Sub
err1:

    End Sub

    ''' <summary>
    ''' Toggles on Button1's caption. From the first caption it enters debug mode: a taller form,
    ''' polling stopped, short-reply parsing, and send_mima_progarm sent while the command buttons
    ''' are disabled. From the second caption it restores the short form, mode 0 and polling.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        If (Button1.Text = "产品调试、检验") Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            Me.TabControl1.Height = 468
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            ' Mode 1 is set before the command goes out so its 8-byte reply takes the short-frame
            ' branch. Timer1 is already off, so no polling request can interleave.
            ' TimeDelay(autosend_time) runs before and after the send.
            flay_receive_static = 1
            TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""
            send_mima_progarm()
            TimeDelay(autosend_time)
            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True
        ElseIf (Button1.Text = "产品读数") Then
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            Me.TabControl1.Height = 328
            ' The long-reply parser is restored before the timer restarts, so the next polling
            ' reply is decoded as measurements.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Resizes the form to the selected tab and sets flay_receive_arer, which Timer1_Tick checks
    ''' before logging sent frames. Tab 0's size follows Button1's caption, i.e. whether debug mode
    ''' is on. Tab 2 also zeroes the counters and clears the log.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        System.Windows.Forms.Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen
        If (Me.TabControl1.SelectedIndex = 0) Then
            If (Button1.Text = "产品调试、检验") Then
                Me.Width = 931
                Me.Height = 358
                Me.TabControl1.Height = 328
            ElseIf (Button1.Text = "产品读数") Then
                Me.Width = 931
                Me.Height = 508
                Me.TabControl1.Height = 468
            End If
            flay_receive_arer = 0
        ElseIf (Me.TabControl1.SelectedIndex = 1) Then
            Me.Width = 881
            Me.Height = 496
            Me.TabControl1.Height = 468
            flay_receive_arer = 0
        ElseIf (Me.TabControl1.SelectedIndex = 2) Then
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            If (Button_display_receive.Text = "显示接收区") Then
                flay_receive_arer = 0
                Me.Width = 543
                Me.TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf (Button_display_receive.Text = "关闭接收区") Then
                ' Timer1_Tick logs only when flay_receive_arer equals AscW("7"). The 0 set
                ' elsewhere turns logging off.
                flay_receive_arer = ascw("7")
                Me.Width = 543
                Me.TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Timer1 is stopped first so no tick writes to the port while it is being closed. Errors
    ''' during shutdown go to err1.
    ''' </summary>
    Private Sub AP4B_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo err1
        Timer1.Enabled = False
        TimeDelay(100)
        If (SerialPort1.IsOpen) Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Exit Sub
err1:

    End Sub

    ''' <summary>
    ''' Derives the polling interval and receive delay from com_baud and resets the statistics. It
    ''' then applies the saved port settings and opens the port, enabling polling only if the open
    ''' succeeded.
    ''' </summary>
    Private Sub AP4B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bit_count As Integer = 80
        ' The interval shrinks as the baud rate rises and has a 300 floor. At 9600 baud,
        ' 80*110/9600*200 is at most 200, so Timer1 polls every 300 ms.
        autosend_time = (bit_count * 110 / com_baud)
        autosend_time = autosend_time * 200
        If (autosend_time < 300) Then
            autosend_time = 300
        End If
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time

        ' At 9600 baud, 80*11000/9600 is about 92 and is kept. At 4800 baud it is about 183 and
        ' drops by 50 to about 133.
        send_delay_time = (bit_count * 11000 / com_baud)
        If (send_delay_time > 100) Then
            send_delay_time = send_delay_time - 50
        End If

        pwm_code = 209

        If (flay_g = 0) Then
        ElseIf (flay_g = 1) Then
        ElseIf (flay_g = 2) Then
        ElseIf (flay_g = 3) Then
        End If

        ' Maxima start low and minima high, and totals and averages start at 0.
        ' CheckBox_en_calt_count_CheckedChanged repeats this reset, so change both together.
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

        ' calt_all_count starts at 11. CheckBox_en_calt_count_CheckedChanged later replaces it
        ' with the entered count, 10 or 100.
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

        ' When flay_clat_static is True the debug-mode toggle is hidden, so the session can only
        ' poll.
        If (flay_clat_static = True) Then
            Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        Me.TabControl1.Height = 328
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage1)
        ' PortName cannot be changed on an open SerialPort, so an open port is closed before the
        ' com_* settings are applied.
        If (SerialPort1.IsOpen) Then
            SerialPort1.Close()
        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit

        ' A missing or busy port shows its error, and the timer below stays off.
        OpenPort(SerialPort1)
        Timer1.Enabled = SerialPort1.IsOpen
        ' Starts in the long-reply mode that matches Timer1's request.
        flay_receive_static = 0
        flay_receive_arer = 0
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Each tick sends one polling request and updates the sent and error counters. While logging
    ''' is on in tab 2, it also appends the frame as hex. An error such as writing to a closed port
    ''' jumps to err1 and skips the rest of the tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        Dim a_array(5) As Byte
        On Error GoTo err1

        ' Display mode 1, set by RadioButton_dt, blanks every reading box on each tick before the
        ' request goes out.
        If (flay_display_static = 1) Then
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
            TextBox_P.Text = ""
            TextBox_Q.Text = ""
            TextBox_S.Text = ""
            TextBox_PF.Text = ""
            TextBox_F.Text = ""
            TextBox_TEMP.Text = ""
        End If

        ' Six fixed bytes: the address from select_addr_value, then 3 and four parameter bytes.
        ' CRC16 covers indices 0 to UBound, here 5.
        a_array(0) = select_addr_value
        a_array(1) = 3
        a_array(2) = 0
        a_array(3) = 10
        a_array(4) = 0
        a_array(5) = 26
        i = CRC16(a_array, (UBound(a_array, 1)))
        ' ReDim Preserve grows the array to eight bytes and keeps the first six. The CRC then goes
        ' in low byte first: 0x1234 gives 0x34 at index 6 and 0x12 at index 7.
        ReDim Preserve a_array(7)
        a_array(6) = (i Mod 256)
        a_array(7) = (i \ 256)
        SerialPort1.Write(a_array, 0, 8)

        ' The error count is sent minus received, computed before send_data_count is incremented.
        ' It is refreshed only when no valid reply set 88 since the last tick.
        If (flay_receive_error <> 88) Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' Resetting to 55 lets the next tick tell whether a valid reply arrived in between.
        flay_receive_error = 55

        If ((Me.TabControl1.SelectedIndex = 2) And (flay_receive_arer = ascw("7"))) Then
            Dim sendbuffer As Byte
            Dim Mystring As String = ""
            For Each sendbuffer In a_array
                Mystring += String.Format("{0:X2} ", sendbuffer)
            Next
            ' Time parts are not zero-padded: 9:05:03 is logged as 9:5:3.
            RichTextBox_receive.Text += "发送:第" + CStr(send_data_count) + " 次  " + CStr(Now.Hour) + ":" + CStr(Now.Minute) + ":" + CStr(Now.Second) + " " + Mystring + vbCrLf
        End If
        Exit Sub

err1:

    End Sub

    ''' <summary>
    ''' Only digits, backspace (ChrW(8)) and the decimal point reach the box. Setting Handled to
    ''' True discards any other key.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same filter without the decimal point, since the interval is read as a whole number.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends a fixed frame built like the polling request, with 6 in byte 1 and its own parameter
    ''' bytes. Button1_Click switches to receive mode 1 first, so the short reply is parsed. Write
    ''' errors go to err1.
    ''' </summary>
    Public Sub send_mima_progarm()
        Dim i As Integer
        Dim a_array(5) As Byte
        On Error GoTo err1
        a_array(0) = select_addr_value
        a_array(1) = 6
        a_array(2) = 0
        a_array(3) = 9
        a_array(4) = 18
        a_array(5) = 52
        i = CRC16(a_array, (UBound(a_array, 1)))
        ReDim Preserve a_array(7)
        a_array(6) = (i Mod 256)
        a_array(7) = (i \ 256)
        SerialPort1.Write(a_array, 0, 8)
        Exit Sub
err1:

    End Sub

    ''' <summary>
    ''' When checked, Timer1 takes the typed interval if it is 20 to 10000 and the box is locked.
    ''' Any other value falls back to 200 with a prompt. Unchecking unlocks the box and restores
    ''' 200.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim set_sendtime As Integer
        If (CheckBox_sendtime.Checked) Then
            set_sendtime = Val(TextBox_sendtime.Text)
            If ((set_sendtime > 19) And set_sendtime < 10001) Then

                Timer1.Interval = set_sendtime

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

    ''' <summary>
    ''' Sets the display mode Timer1_Tick reads: 0 leaves the reading boxes filled, 1 blanks them
    ''' each tick.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    ''' <summary>
    ''' Sends address, AscW("Z"), a character code in byte 2 and three zero bytes, with the CRC
    ''' appended as in Timer1_Tick. Button_max_Click differs only in byte 2.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        Dim i As Integer
        Dim a_array(5) As Byte
        On Error GoTo err1
        a_array(0) = select_addr_value
        a_array(1) = ascw("Z")
        a_array(2) = ascw("À")
        a_array(3) = 0
        a_array(4) = 0
        a_array(5) = 0
        i = CRC16(a_array, (UBound(a_array, 1)))
        ReDim Preserve a_array(7)
        a_array(6) = (i Mod 256)
        a_array(7) = (i \ 256)
        SerialPort1.Write(a_array, 0, 8)
        Exit Sub
err1:

    End Sub

    ''' <summary>
    ''' Clears the hex dump filled by SerialPort_DataReceived.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    Private Sub Button_max_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_max.Click
        Dim i As Integer
        Dim a_array(5) As Byte
        On Error GoTo err1
        a_array(0) = select_addr_value
        a_array(1) = ascw("Z")
        a_array(2) = ascw("Á")
        a_array(3) = 0
        a_array(4) = 0
        a_array(5) = 0
        i = CRC16(a_array, (UBound(a_array, 1)))
        ReDim Preserve a_array(7)
        a_array(6) = (i Mod 256)
        a_array(7) = (i \ 256)
        SerialPort1.Write(a_array, 0, 8)
        Exit Sub
err1:

    End Sub

    ''' <summary>
    ''' Byte 2 comes from the checked channel radio button: IB uses 197 directly, the others a
    ''' character code. If none is checked, the field hand_i_over keeps its previous value. Byte 5
    ''' is hand_val, which every branch leaves at 0.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        Dim i As Integer
        Dim a_array(5) As Byte
        Dim hand_val As Byte
        On Error GoTo err1

        hand_val = 0

        If (RadioButton_IA.Checked) Then
            hand_i_over = ascw("Ã")
        ElseIf (RadioButton_VA.Checked) Then
            hand_i_over = ascw("Â")
        ElseIf (RadioButton_IB.Checked) Then
            hand_i_over = 197
        ElseIf (RadioButton_VB.Checked) Then
            hand_i_over = ascw("Ä")
        ElseIf (RadioButton_IC.Checked) Then
            hand_i_over = ascw("Ç")
        ElseIf (RadioButton_VC.Checked) Then
            hand_i_over = ascw("Æ")
        ElseIf (RadioButton_PA.Checked) Then
            hand_i_over = ascw("È")
        ElseIf (RadioButton_PB.Checked) Then
            hand_i_over = ascw("É")
        ElseIf (RadioButton_PC.Checked) Then
            hand_i_over = ascw("Ê")
        ElseIf (RadioButton_PHA.Checked) Then
            hand_i_over = ascw("Ì")
            hand_val = 0
        ElseIf (RadioButton_PHB.Checked) Then
            hand_i_over = ascw("Í")
            hand_val = 0
        ElseIf (RadioButton_PHC.Checked) Then
            hand_i_over = ascw("Î")
            hand_val = 0
        End If
        a_array(0) = select_addr_value
        a_array(1) = ascw("Z")
        a_array(2) = hand_i_over
        a_array(3) = 0
        a_array(4) = 0
        a_array(5) = hand_val
        i = CRC16(a_array, (UBound(a_array, 1)))
        ReDim Preserve a_array(7)
        a_array(6) = (i Mod 256)
        a_array(7) = (i \ 256)
        SerialPort1.Write(a_array, 0, 8)
        Exit Sub
err1:

    End Sub

    ''' <summary>
    ''' Only digits and backspace are accepted for the count.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets calt_all_count: 10 to 30000 when checked (otherwise 10 with a prompt), or 100 when
    ''' unchecked. Either way the statistics and calt_count are reset, so no old samples mix with
    ''' the new count.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim set_sendtime As Integer
        If (CheckBox_en_calt_count.Checked) Then
            set_sendtime = Val(TextBox_calt_count.Text)
            ' Entering 5 fails the >9 test, so calt_all_count becomes 10.
            If ((set_sendtime > 9) And set_sendtime < 30001) Then

                calt_all_count = set_sendtime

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

        ' Same reset values as AP4B_Load; keep the two blocks in step.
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

End Class
