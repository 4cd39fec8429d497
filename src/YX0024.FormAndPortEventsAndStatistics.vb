' Polls a serial device with Modbus RTU style read requests, decodes the replies into shared I/O
' and status fields, and keeps the send, receive and error counters and the traffic log for a
' diagnostic form. Loading the form configures and opens SerialPort1, derives the poll interval
' from the baud rate and resets the running statistics, after which Timer1 sends one request per
' tick. SerialPort_DataReceived parses replies on the port's event thread, choosing the frame
' layout from flay_receive_static, which Button1_Click switches between the polling layout (0) and
' the command-reply layout (1). The button handlers build 8-byte command frames the same way:
' address, function or 0x5A marker, four payload bytes, then a CRC16 appended low byte first.
Imports System.IO.Ports

Imports System.Drawing.Drawing2D

Partial Public Class YX0024
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the serial port's event thread, so controls are only touched through Invoke. An
    ''' incomplete frame is left in the driver buffer and read whole on a later event, because
    ''' nothing is read until BytesToRead passes the threshold for the current mode.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        ' Any exception, such as Invoke on a form being closed, jumps to the end and drops the
        ' frame silently.
        On Error GoTo adc_jump_error

        ' The pause gives the rest of a reply time to arrive before BytesToRead is sampled, so one
        ' event usually sees a whole frame.
        TimeDelay(send_delay_time)

        Dim ii, i, j, recdatalen As Integer
        Dim dd As Byte
        Dim arrereceivedData() As Byte
        Dim str As String
        Dim get_crc As Integer

        recdatalen = SerialPort1.BytesToRead

        If flay_receive_static = 0 Then
            ' A reply to the 56-register read is 3 header bytes, 112 data bytes and 2 CRC bytes,
            ' 117 in all, so more than 116 means the frame is complete.
            If recdatalen > 116 Then

                ReDim arrereceivedData(recdatalen - 1)
                str = ""

                SerialPort1.Read(arrereceivedData, 0, recdatalen)

                ' The CRC is stored low byte first at indices 115 and 116, so bytes 0x34 then 0x12
                ' give 0x1234.
                get_crc = arrereceivedData(115) + arrereceivedData(116) * 256

                ' As in the senders, which pass UBound, the second argument is the last covered
                ' index, so the check covers bytes 0 to 114.
                If CRC16(arrereceivedData, 114) = get_crc Then

                    ' 88 marks that a valid reply arrived since the last poll; Timer1_Tick sets 55
                    ' after each send and only updates the error count while the flag is not 88.
                    flay_receive_error = 88

                    ' Bytes 3 to 6 are the first two registers read as one big-endian 32-bit
                    ' value, for example 00 01 00 02 gives 65538.
                    io_input_value = arrereceivedData(3) * 16777216 + arrereceivedData(4) * 65536 + arrereceivedData(5) * 256 + arrereceivedData(6)

                    ' Each later register sits at index 2*ii+3, high byte first, so starting at ii
                    ' = 2 skips the two registers already used for io_input_value; OUTPUT_VALUE
                    ' comes from bytes 7 and 8.
                    ii = 2

                    OUTPUT_VALUE = arrereceivedData(2 * ii + 3) * 256 + arrereceivedData(2 * ii + 4)      '输出状态
                    ii = ii + 1

                    INPUT_JX = arrereceivedData(2 * ii + 3) * 256 + arrereceivedData(2 * ii + 4)          '输入极性
                    ii = ii + 1

                    OUTPUT_JX = arrereceivedData(2 * ii + 3) * 256 + arrereceivedData(2 * ii + 4)         '输出极性
                    ii = ii + 1

                    ' The 24 level/relay pairs take registers 5 to 52, bytes 13 to 108; the last
                    ' pair reads bytes 105 to 108 and leaves ii at 53.
                    For i = 0 To 23
                        IO_INPUT_LEVER(i) = arrereceivedData(2 * ii + 3) * 256 + arrereceivedData(2 * ii + 4)      '输入电平
                        ii = ii + 1
                        IO_INPUT_RELAY(i) = arrereceivedData(2 * ii + 3) * 256 + arrereceivedData(2 * ii + 4)      '输入继电器
                        ii = ii + 1
                    Next

                    ' Every byte read is shown, including any extra bytes past the 117 that the
                    ' CRC covers.
                    For Each dd In arrereceivedData  ''''显示接收到的字节
                        str = str + String.Format("{0:X2} ", dd)
                    Next

                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), str)

                End If

            End If

        ElseIf flay_receive_static = 1 Then

            ' Replies to the 0x5A commands are 8 bytes: 6 data bytes and 2 CRC bytes at indices 6
            ' and 7.
            If recdatalen > 7 Then

                ReDim arrereceivedData(recdatalen - 1)
                str = ""

                SerialPort1.Read(arrereceivedData, 0, recdatalen)

                get_crc = arrereceivedData(6) + arrereceivedData(7) * 256

                If CRC16(arrereceivedData, 5) = get_crc Then

                    ' Only a reply with 0x5A at both index 1 and index 3 and a sub-code of 0xD1 or
                    ' 0xD2 updates the shared values; other valid frames are only displayed.
                    If ((arrereceivedData(1) = &H5A) And (arrereceivedData(3) = &H5A)) Then
                        If (arrereceivedData(2) = &HD1) Or (arrereceivedData(2) = &HD2) Then
                            flay_read_pwm = arrereceivedData(2)
                            ' The value is big-endian in bytes 4 and 5, so 0x01 0x2C gives 300.
                            pwm_value = arrereceivedData(4) * 256 + arrereceivedData(5)
                        End If

                    End If
                    Dim ss As Byte
                    For Each ss In arrereceivedData  ''''显示接收到的字节
                        str = str + String.Format("{0:X2} ", ss)
                    Next

                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), str)

                End If

            End If
        End If
adc_jump_error:
    End Sub

    ''' <summary>
    ''' Toggles between a command mode and a polling mode, using the button caption as the state.
    ''' Leaving polling stops Timer1 before any command is sent, so poll replies cannot be parsed
    ''' with the 8-byte layout.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If Button1.Text = "产品调试、检验" Then

            Button1.Text = "产品读数"

            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 638
            TabControl1.Height = 608

            ' Polling stops first so its replies do not mix with the command exchange that
            ' follows.
            Timer1.Enabled = False

            ' The controls stay disabled through both delays, so no second command can be sent
            ' while the write below is still in flight.
            Button1.Enabled = False
            Button_set_input_jx.Enabled = False
            Button_SINPUT_LEVER_RELAY.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            Button_set_output_jx.Enabled = False
            Button_INPUT_LEVER_RELAY.Enabled = False
            Button_SREALY_ON.Enabled = False
            Button_SREALY_OFF.Enabled = False
            Button_REALY_ON.Enabled = False
            Button_REALY_OFF.Enabled = False

            ' Replies are parsed as 8-byte command replies from here on.
            flay_receive_static = 1

            TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""
            ' The write is sent between two delays of autosend_time, which spaces it from earlier
            ' traffic and gives the device time to answer before the buttons are enabled again.
            send_mima_progarm()

            TimeDelay(autosend_time)

            Button1.Enabled = True
            Button_set_input_jx.Enabled = True
            Button_SINPUT_LEVER_RELAY.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True
            Button_set_output_jx.Enabled = True
            Button_INPUT_LEVER_RELAY.Enabled = True
            Button_SREALY_ON.Enabled = True
            Button_SREALY_OFF.Enabled = True
            Button_REALY_ON.Enabled = True
            Button_REALY_OFF.Enabled = True

        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"

            ' Back in polling mode the form shrinks, replies use the 117-byte layout again and
            ' Timer1 resumes. The setting buttons are disabled, while Button_hand_cal and
            ' Button_init keep the state they had.
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328

            flay_receive_static = 0
            Timer1.Enabled = True

            Button_set_input_jx.Enabled = False
            Button_SINPUT_LEVER_RELAY.Enabled = False
            Button_set_output_jx.Enabled = False
            Button_INPUT_LEVER_RELAY.Enabled = False
            Button_SREALY_ON.Enabled = False
            Button_SREALY_OFF.Enabled = False
            Button_REALY_ON.Enabled = False
            Button_REALY_OFF.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' Resizes the form for the selected tab and, on tab 1, starts the counters and the log from
    ''' zero.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen

        ' Both captions give the same size on tab 0; leaving tab 0 unlogged means Timer1_Tick
        ' stops writing to the log box.
        If TabControl1.SelectedIndex = 0 Then
            If Button1.Text = "产品调试、检验" Then
                Me.Width = 1031
                Me.Height = 638
                TabControl1.Height = 608

            ElseIf Button1.Text = "产品读数" Then
                Me.Width = 1031
                Me.Height = 638
                TabControl1.Height = 608
            End If
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            ' The counters restart on every visit to tab 1, so the error count shown there only
            ' covers that visit.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = send_data_count
            TextBox_receive_count.Text = receive_data_count
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""

            ' The form size and the logging flag follow the receive-area button caption, so
            ' returning to tab 1 restores the state that button last chose.
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                ' 55 enables logging in Timer1_Tick. Tab 0 sets it back to 0.
                flay_receive_arer = 55
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Timer1 is stopped before the port closes so no tick writes to a closing port; the short wait
    ''' lets a tick that is already running finish.
    ''' </summary>
    Private Sub YX0024_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo adc_jump_error
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen Then
            ' The port is closed through ClosePortOnItsOwnThread rather than on the UI thread. Any
            ' error is ignored so the form still closes.
            ClosePortOnItsOwnThread(SerialPort1)
        End If
adc_jump_error:
    End Sub

    Private Sub YX0024_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim baud_xishu As Integer
        baud_xishu = 80
        ' The poll interval is 8800/com_baud scaled by 200 and raised to at least 300 ms. At 9600
        ' baud the result is about 183 (or 200 if the field rounds), so the floor gives 300;
        ' slower links give longer intervals.
        autosend_time = baud_xishu * 110 / com_baud
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then
            autosend_time = 300
        End If
        Timer1.Interval = autosend_time

        TextBox_sendtime.Text = autosend_time

        ' The wait before reading replies is 880000/com_baud ms, with 50 taken off above 100 ms:
        ' at 9600 baud about 92 ms is used unchanged, and at 4800 baud about 183 becomes about
        ' 133.
        send_delay_time = baud_xishu * 11000 / com_baud
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If
        TextBox_vrange.Text = select_v_range
        TextBox_irange.Text = select_I_range

        pwm_code = 209

        If flay_g = 0 Then
        End If

        ' Each maximum starts below and each minimum above any expected reading, so the first
        ' sample replaces both; sums and averages start at zero.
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
        ' calt_all_count is set to 11 and calt_count to zero.
        calt_all_count = 11

        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = send_data_count
        TextBox_receive_count.Text = receive_data_count
        TextBox_error_count.Text = 0

        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Button_save_receive.Enabled = False

        If flay_clat_static Then
            Button1.Visible = False
        End If

        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328

        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage1)


        ' The port is closed before its settings change, because SerialPort refuses new settings
        ' while it is open.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If

        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)

        ' Polling starts only if OpenPort left the port open, so a failed open leaves Timer1 off.
        Timer1.Enabled = SerialPort1.IsOpen ''此语句和中断有关，开中断方能开定时器

        ' The form always starts in the 117-byte polling layout with logging off.
        flay_receive_static = 0
        flay_receive_arer = 0

        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Sends one read request per tick and keeps the counters. A reply is handled later by
    ''' SerialPort_DataReceived, so the error check here judges the previous poll.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo loop_jump_error

        Dim snd_xor, i As Integer
        Dim SndDates(5) As Byte

        If flay_display_static = 1 Then


        End If


        ' Function 3 from register 0x0000 for 56 (0x38) registers, the count whose 117-byte reply
        ' SerialPort_DataReceived expects.
        SndDates(0) = select_addr_value
        SndDates(1) = &H3
        SndDates(2) = &H0
        SndDates(3) = &H0
        SndDates(4) = &H0
        SndDates(5) = 56

        ' The CRC covers bytes 0 to 5; the array is then grown to 8 bytes, keeping them, and the
        ' CRC is stored low byte first.
        snd_xor = CRC16(SndDates, UBound(SndDates))
        ReDim Preserve SndDates(7)
        SndDates(6) = snd_xor Mod 256
        SndDates(7) = snd_xor \ 256

        SerialPort1.Write(SndDates, 0, 8)

        ' If no valid reply arrived since the last send, the shown error count becomes sends minus
        ' receives.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If

        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' Set after the check so the next tick sees 88 only if a valid reply arrives in between.
        flay_receive_error = 55
        ' Traffic is logged only while tab 1 is shown with the receive area open (55).
        If TabControl1.SelectedIndex = 1 And flay_receive_arer = 55 Then
            Dim str As String
            Dim dd As Byte
            str = ""
            For Each dd In SndDates
                str = str + String.Format("{0:X2} ", dd)
            Next

            ' Each entry adds the send number, the time of day and the frame in hex to the
            ' existing log text, so the log grows until it is cleared.
            RichTextBox_receive.Text = RichTextBox_receive.Text + "发送:第" + send_data_count.ToString + " 次  " + Now.Hour.ToString() + ":" + Now.Minute.ToString() + ":" + Now.Second.ToString() + " " + str + "" & Microsoft.VisualBasic.vbCrLf
        End If
loop_jump_error:
    End Sub

    ''' <summary>
    ''' Allows digits, backspace (0x08) and the decimal point (0x2E); any other key is dropped.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If (Char.IsDigit(e.KeyChar) = True Or e.KeyChar = Chr(&H8)) Or e.KeyChar = Chr(&H2E) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If (Char.IsDigit(e.KeyChar) = True Or e.KeyChar = Chr(&H8)) Or e.KeyChar = Chr(&H2E) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The interval box takes whole numbers only: digits and backspace.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = Chr(&H8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a function 6 write of value 0x1234 to register 0x00CE with the usual CRC trailer;
    ''' send errors are ignored.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo loop_jump_error

        Dim snd_xor, i As Integer
        Dim SndDates(5) As Byte

        SndDates(0) = select_addr_value
        SndDates(1) = &H6
        SndDates(2) = &H0
        SndDates(3) = &HCE

        SndDates(4) = &H12
        SndDates(5) = &H34
        snd_xor = CRC16(SndDates, UBound(SndDates))
        ReDim Preserve SndDates(7)
        SndDates(6) = snd_xor Mod 256
        SndDates(7) = snd_xor \ 256

        SerialPort1.Write(SndDates, 0, 8)

loop_jump_error:
    End Sub

    ''' <summary>
    ''' Checking the box applies the typed interval and locks the box; unchecking unlocks it and
    ''' goes back to 200 ms.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim temp As Integer

        If CheckBox_sendtime.Checked = True Then
            temp = Val(TextBox_sendtime.Text)
            ' Only 20 to 10000 ms is accepted: "500" sets 500, while "5" or text with no leading
            ' number (Val gives 0) resets to 200 and shows a message.
            If temp > 19 And temp < 10001 Then
                Timer1.Interval = temp
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.YesNo Or MsgBoxStyle.AbortRetryIgnore, "提示")

            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If
    End Sub

    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    ''' <summary>
    ''' Sends 0x5A command 0xC0 with an empty payload; the reply, if any, is parsed in command mode.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo loop_jump_error

        Dim snd_xor, i As Integer
        Dim SndDates(5) As Byte


        SndDates(0) = select_addr_value
        SndDates(1) = &H5A

        SndDates(2) = &HC0
        SndDates(3) = &H0
        SndDates(4) = &H0
        SndDates(5) = &H0
        snd_xor = CRC16(SndDates, UBound(SndDates))
        ReDim Preserve SndDates(7)
        SndDates(6) = snd_xor Mod 256
        SndDates(7) = snd_xor \ 256

        SerialPort1.Write(SndDates, 0, 8)

loop_jump_error:
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    ''' <summary>
    ''' Same frame as the zero command but with sub-code 0xC1.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo loop_jump_error

        Dim snd_xor, i As Integer
        Dim SndDates(5) As Byte


        SndDates(0) = select_addr_value
        SndDates(1) = &H5A
        SndDates(2) = &HC1
        SndDates(3) = &H0
        SndDates(4) = &H0
        SndDates(5) = &H0
        snd_xor = CRC16(SndDates, UBound(SndDates))
        ReDim Preserve SndDates(7)
        SndDates(6) = snd_xor Mod 256
        SndDates(7) = snd_xor \ 256

        SerialPort1.Write(SndDates, 0, 8)

loop_jump_error:
    End Sub

    ''' <summary>
    ''' Restricts the count box to digits and backspace.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = Chr(&H8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Restarts the running statistics with the same start values as at load, and sets the sample
    ''' count back to zero.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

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
    ''' Resets the statistics like the load handler, but the power-factor range starts at plus and
    ''' minus 20000 instead of 10000.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Timer1 is stopped and the UI is pumped for about 100 ms so no tick changes the counters
    ''' while they are being reset.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False

        Threading.Thread.Sleep(100) '延迟100ms
        Application.DoEvents()


        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = send_data_count
        TextBox_receive_count.Text = receive_data_count
        TextBox_error_count.Text = 0

        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' Saves the log box as plain text; nothing is written if the dialog is cancelled or no file
    ''' name is given.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim Csave As New SaveFileDialog
        Csave.DefaultExt = "*.txt"
        Csave.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If Csave.ShowDialog() = Windows.Forms.DialogResult.OK And Csave.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(Csave.FileName, System.Windows.Forms.RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles the log area by caption: opening it sets the logging flag, enlarges the form, clears
    ''' the log and counters and enables saving; closing reverses the layout and disables saving.
    ''' </summary>
    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            flay_receive_arer = 55
            Me.Width = 543
            TabControl1.Height = 274
            Me.Height = 308
            send_data_count = 0
            receive_data_count = 0
            RichTextBox_receive.Text = ""
            TextBox_send_count.Text = send_data_count
            TextBox_receive_count.Text = receive_data_count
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
    ''' Sends the 0xCB calibration command only when PF_ALL is strictly between 4900 and 5100, so
    ''' 5000 sends and 5100 shows the message instead.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo loop_jump_error
        Dim snd_xor, i As Integer
        Dim SndDates(5) As Byte

        If PF_ALL > 4900 And PF_ALL < 5100 Then
            SndDates(0) = select_addr_value
            SndDates(1) = &H5A
            SndDates(2) = &HCB
            SndDates(3) = &H0
            SndDates(4) = &H0
            SndDates(5) = &H0
            snd_xor = CRC16(SndDates, UBound(SndDates))
            ReDim Preserve SndDates(7)
            SndDates(6) = snd_xor Mod 256
            SndDates(7) = snd_xor \ 256

            SerialPort1.Write(SndDates, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.YesNo Or MsgBoxStyle.AbortRetryIgnore, "提示")
        End If
loop_jump_error:

    End Sub
    ''' <summary>
    ''' Builds and sends the 0x5A command 0xD4 with an empty payload; errors are ignored.
    ''' </summary>
    Public Sub send_init_progarm()
        On Error GoTo loop_jump_error

        Dim snd_xor, i As Integer
        Dim SndDates(5) As Byte

        SndDates(0) = select_addr_value
        SndDates(1) = &H5A
        SndDates(2) = &HD4
        SndDates(3) = &H0
        SndDates(4) = &H0
        SndDates(5) = &H0
        snd_xor = CRC16(SndDates, UBound(SndDates))
        ReDim Preserve SndDates(7)
        SndDates(6) = snd_xor Mod 256
        SndDates(7) = snd_xor \ 256

        SerialPort1.Write(SndDates, 0, 8)


loop_jump_error:
    End Sub
    ''' <summary>
    ''' After confirmation, sends the command five times 100 ms apart, pumping the UI between sends,
    ''' waits 300 ms, then clears the main list and closes this form.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo loop_jump_error
        Dim respon_yn As Byte
        Dim i As Byte

        respon_yn = MsgBox("兄弟你确定产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If respon_yn = vbYes Then
            For i = 0 To 4

                send_init_progarm()

                Threading.Thread.Sleep(100) '延迟100ms
                Application.DoEvents()

            Next
            Threading.Thread.Sleep(300) '延迟300ms


            frmMain.ListView1.Clear()
            ' Closing runs YX0024_FormClosed, which stops the timer and closes the port.
            Me.Close()
        End If
loop_jump_error:

    End Sub

    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_input_type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo loop_jump_error
        Dim respon_yn As Byte
        Dim i As Integer
        Dim snd_xor As Integer
        Dim SndDates(5) As Byte
        Dim type_code As Byte

        ' Maps the code to a payload byte: values below 4 add 0x10 (2 gives 0x12), 4 to 15 add
        ' 0x11 (5 gives 0x16), and larger values pass unchanged.
        If type_code < 4 Then
            type_code = type_code + &H10
        ElseIf type_code < 16 Then
            type_code = type_code + &H11
        End If

        SndDates(0) = select_addr_value
        SndDates(1) = &H5A
        SndDates(2) = &HCF
        SndDates(3) = &H0
        SndDates(4) = &H0
        ' The code goes in the last payload byte of a 0x5A command 0xCF frame.
        SndDates(5) = type_code

        snd_xor = CRC16(SndDates, UBound(SndDates))
        ReDim Preserve SndDates(7)
        SndDates(6) = snd_xor Mod 256
        SndDates(7) = snd_xor \ 256

        SerialPort1.Write(SndDates, 0, 8)

loop_jump_error:


    End Sub
End Class
