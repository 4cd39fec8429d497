' Polls a meter over SerialPort1 and decodes its replies into the shared measurement arrays.
' Timer1 sends one read request per tick, and flay_receive_static picks the register block.
' SerialPort_DataReceived uses the same flag to choose the frame length, check the trailing CRC
' and unpack 16-bit registers, so the flag must not change between a request and its reply.
' flay_receive_error is set to &H37 before each send and to 88 by a valid reply, which tells the
' next tick whether to refresh the error count. Load derives timing from com_baud, opens the port
' and starts polling, while the tab and button handlers switch modes, resize the form and send
' single command frames.
Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form


    Private Sub SerialPort_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim num_receive As Integer

        ' Any runtime error here, such as a short frame or a port failure, jumps to label 1 and
        ' the handler returns without processing the data.
        On Error GoTo 1

        ' Waits send_delay_time so the rest of the reply can arrive before BytesToRead is sampled;
        ' the read takes only what is buffered at that moment.
        Call TimeDelay(send_delay_time)
        num_receive = SerialPort1.BytesToRead
        ' flay_receive_static must match the request Timer1 or Button1 last sent, because it
        ' decides which frame length and layout are expected.
        If flay_receive_static = 0 Then

            ' Mode 0 polls 31 registers, so a full reply is 3 header bytes, 62 data bytes and 2
            ' CRC bytes, 67 in all; a shorter buffer is left unread for a later event.
            If num_receive > 66 Then
                Dim readBuffer(num_receive - 1) As Byte
                Dim revdata As Byte
                Dim mystring As String = ""
                Dim receive_int As Integer
                SerialPort1.Read(readBuffer, 0, num_receive)
                ' The CRC arrives low byte first, e.g. 0x34 at index 65 and 0x12 at 66 give
                ' 0x1234; CRC16 is given 64, the last index it covers, the same way UBound(c) is
                ' passed when requests are built.
                receive_int = readBuffer(65) + readBuffer(66) * 256
                If Module1.CRC16(readBuffer, 64) = receive_int Then
                    ' 88 marks that this poll got a valid reply, so the next Timer1 tick skips
                    ' refreshing the error count.
                    flay_receive_error = 88
                    For j As Integer = 0 To 23
                        ' Each register is big-endian and data starts at index 3, so register j
                        ' sits at 3+2j and 4+2j; only the first 24 of the 31 polled registers are
                        ' stored.
                        vi_array(j) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        If vi_array(j) > 32767 Then
                            ' Converts the unsigned word to two's complement, e.g. 0xFF38 = 65336
                            ' becomes -(65536-65336) = -200.
                            vi_array(j) = -(65536 - vi_array(j))
                        End If

                    Next
                    ' Builds the frame as spaced two-digit hex, e.g. bytes 1 and 3 give "01 03 ".
                    For Each revdata In readBuffer
                        mystring = mystring & String.Format("{0:X2} ", revdata)
                    Next
                    ' The event runs on a serial port thread, so the text goes through Invoke to
                    ' run RecieveRefreshMethod on the thread that owns TextBoxRecieve.
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {mystring})
                End If
            End If
        ElseIf flay_receive_static = 1 Then

            ' Mode 1 follows send_mima_progarm, whose reply is an 8-byte echo: six bytes checked
            ' over indexes 0 to 5 plus a CRC at 6 and 7. Nothing is stored and flay_receive_error
            ' is left unchanged.
            If num_receive > 7 Then
                Dim readBuffer(num_receive - 1) As Byte
                Dim revdata As Byte
                Dim mystring As String = ""
                Dim receive_short As Integer
                SerialPort1.Read(readBuffer, 0, num_receive)
                receive_short = readBuffer(6) + readBuffer(7) * 256
                If Module1.CRC16(readBuffer, 5) = receive_short Then
                    For Each revdata In readBuffer
                        mystring = mystring & String.Format("{0:X2} ", revdata)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {mystring})
                End If
            End If
        ElseIf flay_receive_static = 2 Then
            ' Mode 2 requests 33 registers, so a full reply is 3+66+2 = 71 bytes; the CRC is read
            ' from the last two bytes received and checked over everything before them, up to
            ' index num_receive-3.
            If num_receive > 70 Then
                Dim readBuffer(num_receive - 1) As Byte
                Dim revdata As Byte
                Dim mystring As String = ""
                Dim receive_int As Integer
                SerialPort1.Read(readBuffer, 0, num_receive)
                receive_int = readBuffer(num_receive - 2) + readBuffer(num_receive - 1) * 256
                If Module1.CRC16(readBuffer, num_receive - 3) = receive_int Then
                    flay_receive_error = 88
                    ' Harmonic values are kept unsigned, 0 to 65535, unlike the signed vi_array
                    ' values.
                    For j As Integer = 0 To 32
                        har_value_array(j) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                    Next
                    For Each revdata In readBuffer
                        mystring = mystring & String.Format("{0:X2} ", revdata)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {mystring})
                End If
            End If
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 requests 34 registers, so a full reply is 3+68+2 = 73 bytes; the ten loops
            ' below consume exactly 34 words, with j running from 0 to 33 so each block continues
            ' where the previous one ended.
            If num_receive > 72 Then
                Dim readBuffer(num_receive - 1) As Byte
                Dim revdata As Byte
                Dim mystring As String = ""
                Dim receive_int As Integer
                Dim j As Integer
                SerialPort1.Read(readBuffer, 0, num_receive)
                receive_int = readBuffer(num_receive - 2) + readBuffer(num_receive - 1) * 256
                If Module1.CRC16(readBuffer, num_receive - 3) = receive_int Then
                    flay_receive_error = 88
                    ' j is the shared register cursor across all blocks; i only indexes the
                    ' destination array.
                    j = 0
                    For i As Integer = 0 To 2
                        yu_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        If yu_array(i) > 32767 Then
                            yu_array(i) = -(65536 - yu_array(i))
                        End If
                        j = j + 1
                    Next

                    For i As Integer = 0 To 2
                        yi_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        If yi_array(i) > 32767 Then
                            yi_array(i) = -(65536 - yi_array(i))
                        End If
                        j = j + 1
                    Next

                    ' fu_array, fi_array, fs_array, hu_array and hi_array are stored unsigned,
                    ' while the other blocks get the same two's-complement conversion as yu_array.
                    For i As Integer = 0 To 2
                        fu_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        j = j + 1
                    Next

                    For i As Integer = 0 To 2
                        fi_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        j = j + 1
                    Next

                    ' The fp, fq, fs and fpf blocks hold four values each against three for the
                    ' others, which is why the loop bounds differ.
                    For i As Integer = 0 To 3
                        fp_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        If fp_array(i) > 32767 Then
                            fp_array(i) = -(65536 - fp_array(i))
                        End If
                        j = j + 1
                    Next

                    For i As Integer = 0 To 3
                        fq_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        If fq_array(i) > 32767 Then
                            fq_array(i) = -(65536 - fq_array(i))
                        End If
                        j = j + 1
                    Next

                    For i As Integer = 0 To 3
                        fs_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        j = j + 1
                    Next

                    For i As Integer = 0 To 3
                        fpf_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        If fpf_array(i) > 32767 Then
                            fpf_array(i) = -(65536 - fpf_array(i))
                        End If
                        j = j + 1
                    Next

                    For i As Integer = 0 To 2
                        hu_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        j = j + 1
                    Next

                    For i As Integer = 0 To 2
                        hi_array(i) = readBuffer(3 + 2 * j) * 256 + readBuffer(4 + 2 * j)
                        j = j + 1
                    Next

                    For Each revdata In readBuffer
                        mystring = mystring & String.Format("{0:X2} ", revdata)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {mystring})
                End If
            End If

        End If

        Exit Sub
1:

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The button caption is the mode state: the first caption switches to the tall form with
        ' the command buttons, and the second returns to polling.
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468
            ' Polling stops and the command buttons are disabled so no other frame is sent while
            ' the single write and its echo are in flight.
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            ' Mode 1 makes SerialPort_DataReceived expect the 8-byte echo of the write sent next.
            flay_receive_static = 1
            Call TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""
            ' The TimeDelay calls before and after the send give the device time to finish any
            ' earlier reply and to answer this one before the buttons are re-enabled.
            Call send_mima_progarm()
            Call TimeDelay(autosend_time)
            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True
        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            ' Returning to mode 0 with Timer1 running resumes the 31-register poll.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If

    End Sub


    Private Sub TabControl1_Selected(sender As System.Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' Keeps the two radio buttons in step with flay_display_static whenever a tab is picked.
        If flay_display_static = 0 Then
            RadioButton_jt.Checked = True
        ElseIf flay_display_static = 1 Then
            RadioButton_dt.Checked = True
        End If
        ' Every tab goes back to mode 0 polling; tabs 0 and 1 differ only in form size, and both
        ' turn off the receive log.
        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            Button1.Text = "产品调试、检验"
            Timer1.Enabled = True
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            Me.Width = 1191
            Me.Height = 588
            TabControl1.Height = 568
            flay_receive_arer = 0
            flay_receive_static = 0
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 2 Then
            flay_receive_static = 0
            Timer1.Enabled = True
            ' Tab 2 restarts the send, receive and error counters so its statistics cover only
            ' this visit.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            ' The receive-area button caption decides the layout: the first caption means the area
            ' is hidden and the log flag is cleared, while the second shows it and sets &H37,
            ' which Timer1_Tick checks before logging sent frames.
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = &H37
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If

        End If

    End Sub

    Private Sub DUL24X_V3_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo 1

        ' Timer1 stops first so no tick writes to the port while it is being closed, and the 100
        ' delay lets a pending reply finish.
        Timer1.Enabled = False
        Call TimeDelay(100)
        If SerialPort1.IsOpen Then
            ClosePortOnItsOwnThread(SerialPort1)

        End If
        Exit Sub
1:

    End Sub

    Private Sub DUL24X_V3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim ddd1 As Integer = 80
        ' Derives the poll interval from the baud rate, e.g. at 9600 baud 80*110/9600*200 comes to
        ' about 183, below the floor, so 300 is used.
        autosend_time = ddd1 * 110 / com_baud
        autosend_time = autosend_time * 200
        If (autosend_time < 300) Then
            autosend_time = 300
        End If

        TextBox_fbl.Text = vi_range
        TextBox_vrange.Text = select_v_range
        TextBox_irange.Text = select_I_range

        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time


        ' Derives the wait before a reply is read, e.g. at 9600 baud 80*11000/9600 is about 92 and
        ' is kept; values above 100 are reduced by 50.
        send_delay_time = ddd1 * 11000 / com_baud
        If (send_delay_time > 100) Then
            send_delay_time = send_delay_time - 50
        End If


        ' Each statistic starts with max at its low bound and min at its high bound so the first
        ' sample replaces both; accumulators and averages start at zero.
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

        calt_count = 0 '校准显示表格的次数
        ' calt_all_count starts at 11 here, while CheckBox_en_calt_count_CheckedChanged sets it to
        ' 10 through 30000 or to 100.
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

        If flay_clat_static Then ' 设置软件只有调试人员才能修改软件，用户不能修改软件
            Button1.Visible = False
        End If

        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328

        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)
        ' The port is closed before its settings change, since PortName cannot be changed on an
        ' open port, then reopened with the shared com_ settings.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()

        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud

        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)

        ' Polling starts only if OpenPort left the port open.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        RadioButton_jt.Checked = True
        flay_display_static = 0
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo 1
        Dim crc_value As Integer
        Dim c(5) As Byte


        ' In display mode 1 the reading boxes are blanked on each tick, before the new request
        ' goes out, so stale values are cleared before every poll.
        If flay_display_static = 1 Then
            TextBox_VI1.Text = ""
            TextBox_VI2.Text = ""
            TextBox_VI3.Text = ""
            TextBox_vi4.Text = ""
            TextBox_vi5.Text = ""
            TextBox_Vi6.Text = ""
            TextBox_Vi7.Text = ""
            TextBox_Vi8.Text = ""
            TextBox_vi9.Text = ""
            TextBox_vi10.Text = ""
            TextBox_vi11.Text = ""
            TextBox_vi12.Text = ""
            TextBox_vi13.Text = ""
            TextBox_vi14.Text = ""
            TextBox_vi15.Text = ""
            TextBox_vi16.Text = ""
            TextBox_vi17.Text = ""
            TextBox_vi18.Text = ""
            TextBox_vi19.Text = ""
            TextBox_vi20.Text = ""
            TextBox_vi21.Text = ""
            TextBox_vi22.Text = ""
            TextBox_vi23.Text = ""
            TextBox_vi24.Text = ""
            TextBox_vi25.Text = ""
            TextBox_vi26.Text = ""
            TextBox_vi26.Text = ""
            TextBox_vi27.Text = ""
            TextBox_vi28.Text = ""
            TextBox_vi5.Text = ""
            TextBox_vi10.Text = ""
            TextBox_vi15.Text = ""
            TextBox_vi20.Text = ""
            TextBox_vi25.Text = ""
            TextBox_vi30.Text = ""
            TextBox_vi31.Text = ""
            TextBox_vi32.Text = ""
            TextBox_NKVAH.Text = ""
        End If


        ' Each request is six bytes (address, function 3, start register high/low, count high/low)
        ' plus a 2-byte CRC, the layout of a Modbus RTU read request; mode 0 reads 31 registers
        ' from register 0.
        If flay_receive_static = 0 Then
            c(0) = select_addr_value
            c(1) = 3
            c(2) = 0
            c(3) = 0
            c(4) = 0
            c(5) = 31
            ' CRC16 is given UBound(c) = 5, the last index covered; ReDim Preserve grows c to 8
            ' bytes and keeps the first six, and the CRC goes in low byte first, e.g. 0x1234 gives
            ' 0x34 then 0x12.
            crc_value = Module1.CRC16(c, UBound(c))
            ReDim Preserve c(7)
            c(6) = crc_value Mod 256
            c(7) = crc_value \ 256
            SerialPort1.Write(c, 0, 8)
        ElseIf flay_receive_static = 2 Then
            c(0) = select_addr_value
            c(1) = 3
            ' The start register is split into high and low bytes, e.g. harm_reg = 300 gives 1 and
            ' 44.
            c(2) = harm_reg \ 256
            c(3) = harm_reg Mod 256
            c(4) = 0
            c(5) = 33
            crc_value = Module1.CRC16(c, UBound(c))
            ReDim Preserve c(7)
            c(6) = crc_value Mod 256
            c(7) = crc_value \ 256
            SerialPort1.Write(c, 0, 8)

        ElseIf flay_receive_static = 3 Then
            ' Mode 3 reads 34 registers from register 41, matching the 73-byte reply decoded in
            ' mode 3.
            c(0) = select_addr_value
            c(1) = 3
            c(2) = 0
            c(3) = 41
            c(4) = 0
            c(5) = 34
            crc_value = Module1.CRC16(c, UBound(c))
            ReDim Preserve c(7)
            c(6) = crc_value Mod 256
            c(7) = crc_value \ 256
            SerialPort1.Write(c, 0, 8)

        End If

        ' If the previous poll got no valid reply, the error box shows sends minus receives before
        ' this send is counted.
        If (flay_receive_error <> 88) Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' &H37 marks the poll as pending; only a valid reply that sets 88 before the next tick
        ' stops the error count from being refreshed.
        flay_receive_error = &H37

        ' The sent frame is logged in hex with a time stamp only on tab 2 with the receive area
        ' shown.
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = &H37 Then
            Dim mystring_send As String = ""
            Dim send_byte As Byte
            For Each send_byte In c 'show sendbuff

                mystring_send = mystring_send & String.Format("{0:X2} ", send_byte)
            Next

            RichTextBox_receive.Text &= "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & mystring_send & vbCrLf
        End If
        Exit Sub

1:

    End Sub

    Private Sub TextBox_range_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        ' Allows digits, backspace (Chr(8)) and the decimal point (Chr(46)); any other key is
        ' swallowed by setting Handled.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_sendtime_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        ' Only digits and backspace are allowed, so the interval stays a whole number of
        ' milliseconds.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends a function 6 frame that writes 0x1234 to register 0x00CE; SerialPort_DataReceived
    ''' checks its echo while flay_receive_static is 1.
    ''' </summary>
    Public Sub send_mima_progarm()
        Dim i As Integer
        Dim c(5) As Byte

        On Error GoTo 1
        c(0) = select_addr_value
        c(1) = 6
        c(2) = 0
        c(3) = &HCE
        c(4) = &H12
        c(5) = &H34
        i = Module1.CRC16(c, UBound(c))
        ReDim Preserve c(7)
        c(6) = i Mod 256
        c(7) = i \ 256
        SerialPort1.Write(c, 0, 8)
        Exit Sub
1:
    End Sub

    Private Sub CheckBox_sendtime_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim ff As Integer

        If CheckBox_sendtime.Checked Then
            ' Val reads the leading number, so "150ms" gives 150, and empty text gives 0, which
            ' falls outside 20 to 10000 and resets the interval to 200.
            ff = Val(TextBox_sendtime.Text)
            If (ff > 19) And (ff < 10001) Then
                Timer1.Interval = ff
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
            End If
            ' While the box is checked the text box is locked, so the interval in force matches
            ' the text shown.
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If

    End Sub

    ''' <summary>
    ''' Button_zero, Button_max and Button_hand_cal build the same 6-byte frame plus a low-first CRC
    ''' and differ only in the third byte: 0xC0, 0xC1 and 0xC2.
    ''' </summary>
    Private Sub Button_zero_Click(sender As System.Object, e As System.EventArgs) Handles Button_zero.Click
        Dim crc_value As Integer
        Dim c(5) As Byte

        On Error GoTo 1
        c(0) = select_addr_value
        c(1) = &HCE
        c(2) = &HC0
        c(3) = 0
        c(4) = 0
        c(5) = 0

        crc_value = Module1.CRC16(c, UBound(c))
        ReDim Preserve c(7)
        c(6) = crc_value Mod 256
        c(7) = crc_value \ 256
        SerialPort1.Write(c, 0, 8)

        Exit Sub
1:
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    Private Sub Button_max_Click(sender As System.Object, e As System.EventArgs) Handles Button_max.Click
        Dim crc_value As Integer
        Dim c(5) As Byte

        On Error GoTo 1
        c(0) = select_addr_value
        c(1) = &HCE
        c(2) = &HC1
        c(3) = 0
        c(4) = 0
        c(5) = 0

        crc_value = Module1.CRC16(c, UBound(c))
        ReDim Preserve c(7)
        c(6) = crc_value Mod 256
        c(7) = crc_value \ 256
        SerialPort1.Write(c, 0, 8)

        Exit Sub
1:
    End Sub

    Private Sub Button_hand_cal_Click(sender As System.Object, e As System.EventArgs) Handles Button_hand_cal.Click
        Dim crc_value As Integer
        Dim c(5) As Byte
        Dim change_reg_value(3) As Double
        Dim hd As Byte
        On Error GoTo 1
        c(0) = select_addr_value
        c(1) = &HCE
        c(2) = &HC2
        c(3) = 0
        c(4) = 0
        ' hd is not assigned in this method, so the byte sent here is its default value of zero.
        c(5) = hd

        crc_value = Module1.CRC16(c, UBound(c))
        ReDim Preserve c(7)
        c(6) = crc_value Mod 256
        c(7) = crc_value \ 256
        SerialPort1.Write(c, 0, 8)

        Exit Sub
1:
    End Sub

    Private Sub TextBox_calt_count_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckBox_en_calt_count_CheckedChanged(sender As System.Object, e As System.EventArgs)
        Dim ff As Integer

        If CheckBox_en_calt_count.Checked Then
            ff = Val(TextBox_calt_count.Text)
            ' Accepts 10 to 30000 samples; out-of-range or non-numeric input resets the count to
            ' 10 with a message.
            If (ff > 9) And (ff < 30001) Then
                calt_all_count = ff
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            ' Unchecking restores the default of 100 and unlocks the box.
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' Both branches reset all statistics and calt_count, so changing the count always starts a
        ' fresh run from the same starting bounds used in DUL24X_V3_Load.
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
