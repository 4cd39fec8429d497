' Polls a device over a serial port, decodes its replies into the form's shared measurement
' fields, and sends its command frames. On each tick Timer1 writes an 8-byte read request and sets
' flay_receive_error to &H37. SerialPort_DataReceived runs on the port's thread and checks the
' reply's CRC. It unpacks 31 registers into the V/I/P/Q/S/PF/energy fields, sets
' flay_receive_error to &H58 and passes a hex dump to the UI through RecieveRefresh.
' flay_receive_static chooses the reply shape: 0 expects the 67-byte poll reply, and 1 expects
' 8-byte replies while Button1 has switched to command mode and stopped the timer. Load derives
' the poll interval and read delay from com_baud, seeds the min/max/avg statistics and opens the
' port.
Imports System.IO.Ports

Partial Public Class AJ3220
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the port's event thread rather than the UI thread, so the text box is changed only
    ''' through Invoke. It first waits send_delay_time so more of the reply can arrive, then reads
    ''' everything buffered in one call. A reply shorter than the mode's minimum is left unread for
    ''' a later event. A reply with a wrong CRC is consumed and dropped, which leaves
    ''' flay_receive_error at &amp;H37 for the next tick to count.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error ends the handler silently at ErrExit.
        On Error GoTo ErrExit
        Dim temp_address, count, i, temp_error, temp_rev As Integer
        Dim temp As Byte
        TimeDelay(send_delay_time)
        temp_rev = SerialPort1.BytesToRead
        If flay_receive_static = 0 Then
            ' A full poll reply is 67 bytes: three header bytes (0–2), 31 two-byte registers
            ' (3–64) and the CRC (65–66), so at least 67 buffered bytes are required.
            If temp_rev > 66 Then
                Dim readBuffer(temp_rev - 1) As Byte
                Dim BufferContents As String = ""
                SerialPort1.Read(readBuffer, 0, temp_rev)
                ' The received CRC is stored low byte first. CRC16 is given 64, the index of the
                ' last byte before the CRC, just as the senders pass UBound of their 6-byte frame.
                count = readBuffer(65) + readBuffer(66) * 256
                temp_error = CRC16(readBuffer, 64)
                If temp_error = count Then
                    ' &H58 tells the next Timer1 tick that this poll got a valid reply, so that
                    ' tick skips updating the error count.
                    flay_receive_error = &H58
                    ' Register k occupies bytes 3+2k (high) and 4+2k (low), and i counts
                    ' registers; for example F is register 6, at bytes 15 and 16.
                    i = 0
                    V_array(0) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    V_array(1) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    V_array(2) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    I_array(0) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    I_array(1) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    I_array(2) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    F = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    P_array(0) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    ' Signed registers are converted from two's complement: a raw 65336 (&HFF38)
                    ' becomes 0 - (65536 - 65336) = -200. V, I, F and the three S_array values
                    ' stay unsigned; the totals below use value - 65536, which gives the same
                    ' result.
                    If (P_array(0) > 32767) Then
                        P_array(0) = 0 - (65536 - P_array(0))
                    End If
                    P_array(1) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (P_array(1) > 32767) Then
                        P_array(1) = 0 - (65536 - P_array(1))
                    End If
                    P_array(2) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (P_array(2) > 32767) Then
                        P_array(2) = 0 - (65536 - P_array(2))
                    End If
                    PF_array(0) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (PF_array(0) > 32767) Then
                        PF_array(0) = 0 - (65536 - PF_array(0))
                    End If
                    PF_array(1) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (PF_array(1) > 32767) Then
                        PF_array(1) = 0 - (65536 - PF_array(1))
                    End If
                    PF_array(2) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (PF_array(2) > 32767) Then
                        PF_array(2) = 0 - (65536 - PF_array(2))
                    End If
                    P_ALL = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (P_ALL > 32767) Then
                        P_ALL = P_ALL - 65536
                    End If
                    Q_ALL = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (Q_ALL > 32767) Then
                        Q_ALL = Q_ALL - 65536
                    End If
                    PF_ALL = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (PF_ALL > 32767) Then
                        PF_ALL = PF_ALL - 65536
                    End If
                    ' Each energy counter spans two registers (four bytes, high byte first), so i
                    ' advances by 2. The 16777216.0 literal makes the sum Double, so a top byte of
                    ' 128 or more cannot overflow Integer; for example bytes 00 01 00 10 give
                    ' 65536 + 16 = 65552.
                    FKWH = readBuffer(3 + 2 * i) * 16777216.0 + readBuffer(4 + 2 * i) * 65536 + readBuffer(5 + 2 * i) * 256 + readBuffer(6 + 2 * i)
                    i = i + 2
                    NKWH = readBuffer(3 + 2 * i) * 16777216.0 + readBuffer(4 + 2 * i) * 65536 + readBuffer(5 + 2 * i) * 256 + readBuffer(6 + 2 * i)
                    i = i + 2
                    FKVAH = readBuffer(3 + 2 * i) * 16777216.0 + readBuffer(4 + 2 * i) * 65536 + readBuffer(5 + 2 * i) * 256 + readBuffer(6 + 2 * i)
                    i = i + 2
                    NKVAH = readBuffer(3 + 2 * i) * 16777216.0 + readBuffer(4 + 2 * i) * 65536 + readBuffer(5 + 2 * i) * 256 + readBuffer(6 + 2 * i)
                    i = i + 2
                    ' After the four energy counters i is 24, so the reactive values start at byte
                    ' 51.
                    Q_array(0) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (Q_array(0) > 32767) Then
                        Q_array(0) = 0 - (65536 - Q_array(0))
                    End If
                    Q_array(1) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (Q_array(1) > 32767) Then
                        Q_array(1) = 0 - (65536 - Q_array(1))
                    End If
                    Q_array(2) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    If (Q_array(2) > 32767) Then
                        Q_array(2) = 0 - (65536 - Q_array(2))
                    End If
                    ' S_array(2) is register 29 (bytes 61, 62); S_ALL is register 30 (bytes 63, 64).
                    S_array(0) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    S_array(1) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    S_array(2) = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    i = i + 1
                    S_ALL = readBuffer(3 + 2 * i) * 256 + readBuffer(4 + 2 * i)
                    If (S_ALL > 32767) Then
                        S_ALL = S_ALL - 65536
                    End If
                    ' The dump shows every byte read, including any that arrived beyond the
                    ' 67-byte frame.
                    For Each temp In readBuffer
                        BufferContents &= String.Format("{0:X2} ", temp)
                    Next
                    ' Invoke runs RecieveRefresh on the text box's UI thread and blocks until it
                    ' finishes, because controls cannot be changed from the port thread.
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {BufferContents})
                End If
            Else
            End If
        ElseIf flay_receive_static = 1 Then
            ' In command mode a reply is 8 bytes: six bytes, then the CRC low and high at bytes 6
            ' and 7, checked over bytes 0–5. These replies only produce a hex dump and update no
            ' fields.
            If temp_rev > 7 Then
                Dim readBuffer(temp_rev - 1) As Byte
                Dim BufferContents As String = ""
                SerialPort1.Read(readBuffer, 0, temp_rev)
                temp_address = readBuffer(6) + readBuffer(7) * 256
                If CRC16(readBuffer, 5) = temp_address Then
                    For Each temp In readBuffer
                        BufferContents &= String.Format("{0:X2} ", temp)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {BufferContents})
                End If
            Else
            End If
        End If
Exit Sub
ErrExit:
    End Sub
    ''' <summary>
    ''' The button's caption holds the mode: the first caption switches into command mode and the
    ''' second switches back to polling. Entering command mode enlarges the form and stops Timer1 so
    ''' poll frames cannot interleave. It also sets flay_receive_static to 1 so DataReceived expects
    ''' 8-byte replies. The send_mima_progarm frame is sent between two TimeDelay(autosend_time)
    ''' calls, and the command buttons stay disabled until after the second delay.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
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
        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            ' The 67-byte reply check is restored before the timer restarts, so the first reply is
            ' parsed as a poll reply.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Sizes the form for each tab. Tab 2 also clears the counters and log and sets
    ''' flay_receive_arer from Button_display_receive's caption. The value 55 equals &amp;H37, which
    ''' Timer1_Tick checks before appending sent frames to RichTextBox_receive, so logging is on
    ''' only in the second caption's state.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen
        If TabControl1.SelectedIndex = 0 Then
            If Button1.Text = "产品调试、检验" Then
                Me.Width = 931
                Me.Height = 358
                TabControl1.Height = 328
            ElseIf Button1.Text = "产品读数" Then
                Me.Width = 931
                Me.Height = 508
                TabControl1.Height = 468
            End If
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            Me.Width = 881
            Me.Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 2 Then
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = 55
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The timer is disabled first so no further tick writes to the port. A TimeDelay(100) follows,
    ''' then the close is handed to ClosePortOnItsOwnThread. Errors are ignored so closing the form
    ''' does not raise.
    ''' </summary>
    Private Sub AJ3220_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo ErrExit
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen Then ClosePortOnItsOwnThread(SerialPort1)
Exit Sub
ErrExit:
    End Sub

    Private Sub AJ3220_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temp1 As Integer
        temp1 = 80       ' 485数据发送的字节数
        ' The poll interval scales with com_baud and has a floor of 300. At 9600 baud,
        ' 80*110/9600*200 is about 183, so 300 is used.
        autosend_time = temp1 * 110 / com_baud      '485发送一个波特需时间
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then
            autosend_time = 300
        End If
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time

        ' send_delay_time is the wait DataReceived makes before reading. At 9600 baud
        ' 80*11000/9600 ≈ 92, which is kept. Values over 100 are reduced by 50, so about 183 at
        ' 4800 baud becomes about 133.
        send_delay_time = temp1 * 11000 / com_baud      '485发送一个波特需时间
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If
        If flay_g <> 0 Then
            If flay_g = 1 Then
            End If
        End If
        ' Minimums are seeded high and maximums low (0 for the unsigned quantities) so the first
        ' sample replaces both. CheckBox_en_calt_count_CheckedChanged repeats the same reset.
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

        max_p_value = -32767 * 10
        min_p_value = 32767 * 10
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -32767 * 10
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0
        max_s_value = 0
        min_s_value = 32767 * 10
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

        ' calt_count restarts the sample count. calt_all_count is the window length: 11 here,
        ' while the checkbox handler uses 10–30000, or 100 when unchecked.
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
        ' When flay_clat_static is set, Button1 is hidden, so command mode cannot be entered.
        If flay_clat_static Then
            Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage1)
        ' PortName and the other settings cannot be changed on an open port, so it is closed
        ' first. If Open throws, its error is shown and the timer stays off.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        SerialPort1.PortName = com_partname           '字符串
        SerialPort1.BaudRate = com_baud             '数字
        ' Parity and StopBits receive CInt values, which those enum types accept as their
        ' underlying numbers.
        SerialPort1.Parity = CInt(com_Parity)
        SerialPort1.DataBits = CInt(com_databit)
        SerialPort1.StopBits = CInt(com_stopbit)
        OpenPort(SerialPort1)
        Timer1.Enabled = SerialPort1.IsOpen
        ' Both flags start cleared, so replies are parsed as 67-byte poll replies and sent frames
        ' are not logged.
        flay_receive_static = 0
        flay_receive_arer = 0
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Each tick sends one read request and updates the send and error counters; the reply is
    ''' handled later by SerialPort_DataReceived.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error GoTo ErrExit
        Dim readBuffer(5) As Byte, count As Integer
        Dim temp As Byte

        ' When RadioButton_dt has set the flag, the readouts are blanked each tick before new
        ' values arrive.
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
            TextBox_P.Text = ""
            TextBox_Q.Text = ""
            TextBox_S.Text = ""
            TextBox_PF.Text = ""
            TextBox_F.Text = ""
            TextBox_FKWH.Text = ""
            TextBox_NKWH.Text = ""
            TextBox_FKVAH.Text = ""
            TextBox_NKVAH.Text = ""
        End If

        ' Bytes 2–3 (0) and 4–5 (&H001F = 31) match the 31 registers DataReceived unpacks.
        readBuffer(0) = select_addr_value
        readBuffer(1) = 3
        readBuffer(2) = 0
        readBuffer(3) = 0
        readBuffer(4) = 0
        readBuffer(5) = &H1F
        ' CRC16 covers indexes 0 through 5 before ReDim Preserve grows the array to 8 bytes,
        ' keeping those six. The CRC is then appended low byte first, so &H1234 would go out as 34
        ' 12.
        count = CRC16(readBuffer, UBound(readBuffer))
        ReDim Preserve readBuffer(7)
        readBuffer(6) = count Mod 256
        readBuffer(7) = count \ 256
        SerialPort1.Write(readBuffer, 0, 8)

        ' flay_receive_error still differs from &H58 when no valid reply arrived since the last
        ' tick, and the error box then shows sends minus receives. This check must come before the
        ' reset to &H37 below.
        If flay_receive_error <> &H58 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count

        ' Set to &H37 after each send; only a CRC-valid poll reply in DataReceived changes it to
        ' &H58.
        flay_receive_error = &H37
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = &H37 Then
            Dim temp_string As String = ""
            For Each temp In readBuffer
                temp_string &= String.Format("{0:X2} ", temp)
            Next
            ' Time parts are not zero-padded, so a timestamp can read 9:5:7.
            RichTextBox_receive.Text &= "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & temp_string & vbCrLf
        End If
Exit Sub
ErrExit:
    End Sub
    
    ''' <summary>
    ''' Digits, backspace and '.' pass through; any other key is discarded by setting Handled.
    ''' Char.IsDigit also accepts Unicode decimal digits other than 0–9.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The interval box accepts digits and backspace only, with no decimal point.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a function-6 frame from fixed bytes and appends the CRC the same way Timer1_Tick
    ''' does. Its reply is checked only while flay_receive_static is 1, which Button1_Click sets
    ''' before calling this. Errors such as a closed port are swallowed.
    ''' </summary>
    Sub send_mima_progarm()
        On Error GoTo ErrExit
        Dim readBuffer(5) As Byte, count As Integer

        readBuffer(0) = select_addr_value
        readBuffer(1) = 6
        readBuffer(2) = 0
        readBuffer(3) = &HCE
        readBuffer(4) = &H12
        readBuffer(5) = &H34
        count = CRC16(readBuffer, UBound(readBuffer))
        ReDim Preserve readBuffer(7)
        readBuffer(6) = count Mod 256
        readBuffer(7) = count \ 256
        SerialPort1.Write(readBuffer, 0, 8)
Exit Sub
ErrExit:
    End Sub
    ''' <summary>
    ''' While checked, a typed interval from 20 to 10000 ms drives Timer1 and the box is locked.
    ''' Anything else, such as "15" or text that Val reads as 0, falls back to 200 with a message.
    ''' Unchecking restores 200.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim temp As Integer
        If CheckBox_sendtime.Checked Then
            temp = Val(TextBox_sendtime.Text)
            If (temp > 19) And (temp < 10001) Then
                Timer1.Interval = temp
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If
    End Sub

    ''' <summary>
    ''' flay_display_static 0 keeps the last readouts between ticks; 1 (RadioButton_dt) makes
    ''' Timer1_Tick blank them on each tick.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    ''' <summary>
    ''' Sends command &amp;H5A with subcode &amp;HC0 and zero data, framed and CRC-appended like the
    ''' poll request. Button_max_Click differs only in subcode &amp;HC1.
    ''' </summary>
    Private Sub Button_zero_Click(sender As Object, e As EventArgs) Handles Button_zero.Click
        On Error GoTo ErrExit
        Dim readBuffer(5) As Byte, count As Integer

        readBuffer(0) = select_addr_value
        readBuffer(1) = &H5A
        readBuffer(2) = &HC0
        readBuffer(3) = 0
        readBuffer(4) = 0
        readBuffer(5) = 0
        count = CRC16(readBuffer, UBound(readBuffer))
        ReDim Preserve readBuffer(7)
        readBuffer(6) = count Mod 256
        readBuffer(7) = count \ 256
        SerialPort1.Write(readBuffer, 0, 8)
Exit Sub
ErrExit:
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    Private Sub Button_max_Click(sender As Object, e As EventArgs) Handles Button_max.Click
        On Error GoTo ErrExit
        Dim readBuffer(5) As Byte, count As Integer

        readBuffer(0) = select_addr_value
        readBuffer(1) = &H5A
        readBuffer(2) = &HC1
        readBuffer(3) = 0
        readBuffer(4) = 0
        readBuffer(5) = 0
        count = CRC16(readBuffer, UBound(readBuffer))
        ReDim Preserve readBuffer(7)
        readBuffer(6) = count Mod 256
        readBuffer(7) = count \ 256
        SerialPort1.Write(readBuffer, 0, 8)
Exit Sub
ErrExit:
    End Sub

    ''' <summary>
    ''' Sends the &amp;H5A frame with the subcode of the first checked option, in the order IA, VA,
    ''' IB, VB, IC, VC, PHA, PHB, PHC (&amp;HC2–&amp;HC7, then &amp;HCC–&amp;HCE). If none is
    ''' checked, hand_i_over keeps its previous value.
    ''' </summary>
    Private Sub Button_hand_cal_Click(sender As Object, e As EventArgs) Handles Button_hand_cal.Click
        On Error GoTo ErrExit
        Dim readBuffer(5) As Byte, count, temp5, phase_flay, temp_byte As Integer
        Dim cal_byte(3) As Double
        phase_flay = RadioButton_PHA.Checked Or RadioButton_PHB.Checked Or RadioButton_PHC.Checked
        If phase_flay Then
            If RadioButton_PHA.Checked = True Then
                If (PF_array(0) < 4900) Or (PF_array(0) > 5100) Then
                End If
            ElseIf RadioButton_PHB.Checked = True Then
                If (PF_array(1) < 4900) Or (PF_array(1) > 5100) Then
                End If
            ElseIf RadioButton_PHC.Checked = True Then
                If (PF_array(2) < 4900) Or (PF_array(2) > 5100) Then
                End If
            End If
        Else
        End If
        ' temp_byte goes into byte 5 and stays 0 for the current and voltage options.
        temp_byte = 0
        If RadioButton_IA.Checked Then
            hand_i_over = &HC2
        ElseIf RadioButton_VA.Checked Then
            hand_i_over = &HC3
        ElseIf RadioButton_IB.Checked Then
            hand_i_over = &HC4
        ElseIf RadioButton_VB.Checked Then
            hand_i_over = &HC5
        ElseIf RadioButton_IC.Checked Then
            hand_i_over = &HC6
        ElseIf RadioButton_VC.Checked Then
            hand_i_over = &HC7
        ElseIf RadioButton_PHA.Checked Then
            hand_i_over = &HCC
            temp_byte = (cal_byte(0)) Mod 256
        ElseIf RadioButton_PHB.Checked Then
            hand_i_over = &HCD
            temp_byte = (cal_byte(1)) Mod 256
        ElseIf RadioButton_PHC.Checked Then
            hand_i_over = &HCE
            temp_byte = (cal_byte(2)) Mod 256
        End If
        readBuffer(0) = select_addr_value
        readBuffer(1) = &H5A
        readBuffer(2) = hand_i_over
        readBuffer(3) = 0
        readBuffer(4) = 0
        readBuffer(5) = temp_byte
        temp5 = CRC16(readBuffer, UBound(readBuffer))
        ReDim Preserve readBuffer(7)
        readBuffer(6) = temp5 Mod 256
        readBuffer(7) = temp5 \ 256
        SerialPort1.Write(readBuffer, 0, 8)
Exit Sub
ErrExit:
    End Sub

    ''' <summary>
    ''' The sample-count box accepts digits and backspace only.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' While checked, the typed window length is used if it is 10 to 30000; otherwise 10 is used
    ''' with a message. Unchecking sets 100. In every case the statistics are reset and calt_count
    ''' is set to 0, so a new window starts from the next sample.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim temp As Integer
        If CheckBox_en_calt_count.Checked Then
            temp = Val(TextBox_calt_count.Text)
            If (temp > 9) And (temp < 30001) Then
                calt_all_count = temp
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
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

        max_p_value = -32767 * 10
        min_p_value = 32767 * 10
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -32767 * 10
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0
        max_s_value = 0
        min_s_value = 32767 * 10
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
