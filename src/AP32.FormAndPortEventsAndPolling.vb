' Polls a metering device over SerialPort1 and decodes its replies into the shared measurement
' fields, with handlers for the form and its controls. Timer1_Tick sends an 8-byte read request
' each interval. SerialPort_DataReceived then reads the reply, checks its CRC, unpacks 31
' registers and shows a hex dump through TextBoxRecieve.Invoke. flay_receive_static picks which
' reply shape the receive handler expects, flay_receive_error tells the next tick whether the last
' poll got a valid reply, and flay_receive_arer controls logging of sent frames on tab 2. Every
' outgoing command uses the same framing: six bytes, CRC16 over indexes 0 to 5, and the CRC
' appended low byte first.
Imports System.IO.Ports
Partial Public Class AP32
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the serial port's worker thread, not the UI thread, so all display output goes
    ''' through Invoke. In mode 0 it expects a 67-byte register block and fills the measurement
    ''' fields. In mode 1 it expects an 8-byte reply and only displays it.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error, such as an index past a short buffer or a failing Invoke, jumps to
        ' the end label and leaves the handler silently.
        On Error GoTo loop2
        Dim error_count As Integer
        ' Waits first so the whole reply has time to arrive before BytesToRead is sampled;
        ' send_delay_time is computed in AP32_Load from the baud rate.
        TimeDelay(send_delay_time)
        ' Despite its name, error_count holds the number of bytes waiting, and the whole amount is
        ' read in one go.
        error_count = SerialPort1.BytesToRead
        ' When flay_receive_static is neither 0 nor 1, nothing is read and the bytes stay buffered
        ' for a later event.
        If flay_receive_static = 0 Then
            ' A full reply has 3 header bytes, 62 data bytes (31 registers) and 2 CRC bytes, which
            ' is 67 bytes, so anything with 66 or fewer is left unread until a later event.
            If Not error_count > 66 Then
                Exit Sub
            End If
            Dim max_count As Integer
            Dim data1 As Byte
            Dim buff() As Byte
            ' The buffer is sized to every byte waiting, so extra trailing bytes are read and
            ' dropped with the frame.
            ReDim buff(0 To error_count - 1)
            Dim strdata As String
            Dim crcdata As Integer
            strdata = ""
            SerialPort1.Read(buff, 0, error_count)

            ' The received CRC sits at bytes 65 and 66, low byte first, which matches how the
            ' senders append it.
            crcdata = buff(65) + 256 * buff(66)
            ' CRC16 takes the last index to include, the same convention as UBound in the senders,
            ' so 64 covers bytes 0 to 64. On a mismatch the bytes have already been consumed and
            ' the frame is dropped without setting the success flag.
            If CRC16(buff, 64) <> crcdata Then
                Exit Sub
            End If
            ' 88 marks a valid reply for this poll period; Timer1_Tick checks it before sending
            ' the next request and then resets it to 55.
            flay_receive_error = 88
            max_count = 0
            ' Register n sits high byte first at buff(3 + 2n) and buff(4 + 2n), so register 0 is
            ' bytes 3-4 and register 29 is bytes 61-62. Order: 0-2 voltage, 3-5 current, 6
            ' frequency, 7-9 P, 10-12 PF, 13-15 totals, 16-23 energy, 24-26 Q, 27-29 S, 30 total S.
            V_array(0) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            V_array(1) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            V_array(2) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            I_array(0) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            I_array(1) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            I_array(2) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            F = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            P_array(0) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            ' Signed registers are stored as 16-bit two's complement. For example, 0xFF38 = 65336
            ' becomes -(65536 - 65336) = -200.
            If P_array(0) > 32767 Then
                P_array(0) = -(65536 - P_array(0))
            End If
            P_array(1) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If P_array(1) > 32767 Then
                P_array(1) = -(65536 - P_array(1))
            End If
            P_array(2) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If P_array(2) > 32767 Then
                P_array(2) = -(65536 - P_array(2))
            End If
            PF_array(0) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If PF_array(0) > 32767 Then
                PF_array(0) = -(65536 - PF_array(0))
            End If
            PF_array(1) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If PF_array(1) > 32767 Then
                PF_array(1) = -(65536 - PF_array(1))
            End If
            PF_array(2) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If PF_array(2) > 32767 Then
                PF_array(2) = -(65536 - PF_array(2))
            End If
            ' Same two's complement step written as a subtraction: 65336 - 65536 = -200.
            P_ALL = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If P_ALL > 32767 Then
                P_ALL = P_ALL - 65536
            End If

            Q_ALL = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If Q_ALL > 32767 Then
                Q_ALL = Q_ALL - 65536
            End If
            PF_ALL = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If PF_ALL > 32767 Then
                PF_ALL = PF_ALL - 65536
            End If
            ' Each energy total takes two registers as a big-endian 32-bit value, so max_count
            ' moves by 2. The Double constant keeps the top byte from overflowing Integer
            ' arithmetic: bytes 00 01 00 02 give 65536 + 2 = 65538.
            FKWH = 16777216.0 * buff(3 + 2 * max_count) + 65536 * buff(4 + 2 * max_count) + _
            256 * buff(5 + 2 * max_count) + buff(6 + 2 * max_count)
            max_count = max_count + 2
            NKWH = 16777216.0 * buff(3 + 2 * max_count) + 65536 * buff(4 + 2 * max_count) + _
              256 * buff(5 + 2 * max_count) + buff(6 + 2 * max_count)
            max_count = max_count + 2
            FKVAH = 16777216.0 * buff(3 + 2 * max_count) + 65536 * buff(4 + 2 * max_count) + _
            256 * buff(5 + 2 * max_count) + buff(6 + 2 * max_count)
            max_count = max_count + 2
            NKVAH = 16777216.0 * buff(3 + 2 * max_count) + 65536 * buff(4 + 2 * max_count) + _
              256 * buff(5 + 2 * max_count) + buff(6 + 2 * max_count)
            max_count = max_count + 2

            Q_array(0) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If Q_array(0) > 32767 Then
                Q_array(0) = -(65536 - Q_array(0))
            End If
            Q_array(1) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If Q_array(1) > 32767 Then
                Q_array(1) = -(65536 - Q_array(1))
            End If
            Q_array(2) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            If Q_array(2) > 32767 Then
                Q_array(2) = -(65536 - Q_array(2))
            End If
            S_array(0) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            S_array(1) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            S_array(2) = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            max_count = max_count + 1
            ' S_ALL is the last register, bytes 63 and 64, so max_count is not advanced
            ' afterwards.
            S_ALL = 256 * buff(3 + 2 * max_count) + buff(4 + 2 * max_count)
            If S_ALL > 32767 Then
                S_ALL = S_ALL - 65536
            End If

            ' Builds a space-separated hex dump of every byte read; a byte of 10 becomes "0A ".
            For Each data1 In buff
                strdata = strdata & String.Format("{0:X2} ", data1)
            Next
            ' Control.Invoke hands the dump to the UI thread through the RecieveRefresh delegate,
            ' because this handler cannot touch the text box directly.
            TextBoxRecieve.Invoke(RecieveRefresh, strdata)

        ElseIf flay_receive_static = 1 Then    '接收设置寄存器发回的信息
            ' The mode 1 reply is 8 bytes: six bytes followed by a CRC at indexes 6 and 7, low
            ' byte first.
            If error_count > 7 Then
                Dim buff1() As Byte
                ReDim buff1(0 To error_count - 1)
                Dim strbuff1 As String
                Dim crc1 As Integer
                strbuff1 = ""
                SerialPort1.Read(buff1, 0, error_count)
                crc1 = buff1(6) + 256 * buff1(7)
                ' Only a reply whose CRC over bytes 0 to 5 matches is shown; anything else is
                ' dropped quietly.
                If CRC16(buff1, 5) = crc1 Then
                    For Each data2 As Byte In buff1
                        strbuff1 = strbuff1 & String.Format("{0:X2} ", data2)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, strbuff1)
                End If

            End If

        End If
        ' Skips the error label so a normal pass and an error pass both end here without further
        ' work.
        Exit Sub
loop2:
    End Sub

    ''' <summary>
    ''' Button1's caption doubles as the mode state, so these literal strings must match the ones
    ''' tested in TabControl1_Selected. The first branch enters debug mode and the second returns to
    ''' periodic reading.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468
            ' Polling stops before the mode changes, so no 67-byte replies arrive while the
            ' handler expects 8-byte ones.
            Timer1.Enabled = False
            ' The command buttons stay disabled until the exchange below has finished, so no other
            ' command is sent in the middle of it.
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            ' Switching to mode 1 before sending means the 8-byte answer to send_mima_progarm is
            ' handled by the short-reply branch.
            flay_receive_static = 1
            TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""

            ' Sends the fixed function 6 frame and waits one autosend_time for its reply before
            ' the buttons come back.
            send_mima_progarm()
            TimeDelay(autosend_time)
            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True

        ElseIf Button1.Text = "产品读数" Then
            ' Going back to mode 0 before re-enabling Timer1 makes the next poll's reply decode as
            ' a register block.
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            ' Restores the register-block parser used by Timer1_Tick's polls.
            flay_receive_static = 0
            Timer1.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Sizes the form for the selected tab. Tab 0 follows the same caption-based mode test as
    ''' Button1_Click, so the larger size is used in debug mode.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen
        ' flay_receive_arer is cleared on tabs 0 and 1, so sent frames are only logged while tab 2
        ' is showing with its receive area open.
        If (TabControl1.SelectedIndex = 0) Then
            If (Button1.Text = "产品调试、检验") Then
                Me.Width = 931
                Me.Height = 358
                TabControl1.Height = 328
            ElseIf Button1.Text = "产品读数" Then
                Me.Width = 931
                Me.Height = 508
                TabControl1.Height = 468
            End If
            flay_receive_arer = 0
        ElseIf (TabControl1.SelectedIndex = 1) Then
            Me.Width = 881
            Me.Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0
        ElseIf (TabControl1.SelectedIndex = 2) Then

            ' Entering tab 2 restarts the send, receive and error counters and clears the log, so
            ' the counts shown cover only this visit.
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
            ElseIf (Button_display_receive.Text = "关闭接收区") Then
                ' 55 is the value Timer1_Tick tests before appending sent frames to
                ' RichTextBox_receive.
                flay_receive_arer = 55
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stops polling first and waits briefly so no tick writes to the port while it is being
    ''' closed. Errors during shutdown are swallowed.
    ''' </summary>
    Private Sub AP32_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo loop2526
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen Then
            ' The port is closed only if open, through ClosePortOnItsOwnThread rather than a
            ' direct Close call.
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Exit Sub
loop2526:
    End Sub

    ''' <summary>
    ''' Derives timing from com_baud, seeds the statistics, and reopens SerialPort1 with the stored
    ''' settings before polling starts.
    ''' </summary>
    Private Sub AP32_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim byte_count As Integer = 80
        ' With 80 characters at 110 per baud, then scaled by 200: at 9600 baud, 8800 / 9600 × 200
        ' is about 183, which the floor below raises to 300 ms. At 1200 baud it is about 1467 ms.
        autosend_time = byte_count * 110 / com_baud
        autosend_time = autosend_time * 200
        ' A floor of 300 ms keeps the poll interval from dropping below that at high baud rates.
        If autosend_time < 300 Then
            autosend_time = 300
        End If
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        ' The time in ms to transfer 80 characters of 11 bits each, which covers the 67-byte
        ' reply. At 9600 baud it is about 92 ms and is kept; at 4800 baud it is about 183 ms and
        ' becomes about 133.
        send_delay_time = byte_count * 11000 / com_baud
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If
        If flay_g = 0 Then
            GroupBox_A.Text = "A相"
            GroupBox_B.Text = "B相"
            GroupBox_C.Text = "C相"
        ElseIf flay_g = 1 Then
        End If
        ' Every max seed starts at or below any expected sample and every min seed at or above it,
        ' so the first sample replaces both. avg and all (the running sum) start at zero.
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = &H0
        all_ia_value = &H0

        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = &H0
        all_ib_value = &H0

        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = &H0
        all_ic_value = &H0

        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = &H0
        all_va_value = &H0

        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = &H0
        all_vb_value = &H0

        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = &H0
        all_vc_value = &H0

        ' Signed quantities get symmetric seeds around zero, so negative power and reactive values
        ' also replace the initial max.
        max_pa_value = -32767
        min_pa_value = 32767
        avg_pa_value = &H0
        all_pa_value = &H0

        max_pb_value = -32767
        min_pb_value = 32767
        avg_pb_value = &H0
        all_pb_value = &H0

        max_pc_value = -32767
        min_pc_value = 32767
        avg_pc_value = &H0
        all_pc_value = &H0

        max_qa_value = -32767
        min_qa_value = 32767
        avg_qa_value = &H0
        all_qa_value = &H0

        max_qb_value = -32767
        min_qb_value = 32767
        avg_qb_value = &H0
        all_qb_value = &H0

        max_qc_value = -32767
        min_qc_value = 32767
        avg_qc_value = &H0
        all_qc_value = &H0

        max_p_value = -327670
        min_p_value = 327670
        avg_p_value = &H0
        all_p_value = &H0

        max_q_value = -327670
        min_q_value = &H7FFF
        avg_q_value = &H0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = 327670
        avg_s_value = &H0
        all_s_value = &H0

        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = &H0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = &H0
        all_f_value = &H0

        ' calt_count counts samples taken toward calt_all_count, and both are reset here.
        ' CheckBox_en_calt_count later sets the target to 10 to 30000, or 100 when unchecked.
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
        ' When flay_clat_static is True, Button1 is hidden, so the debug mode cannot be entered
        ' from this form.
        If flay_clat_static = True Then
            Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage1)
        ' Closing first lets the port settings below be changed, since these properties are
        ' applied to a closed port.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If

        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)
        ' Polling starts only if OpenPort actually left the port open; otherwise the timer stays
        ' off.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Sends one read request per interval and updates the error count and the optional send log.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo loop27
        ' In the mode set by RadioButton_dt, every readout is blanked at each tick before new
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
        ' The request is device address, function 3, start register 0 and count 31, which matches
        ' the 31 registers unpacked in SerialPort_DataReceived.
        Dim lrc As Integer
        Dim cmd40(0 To 5) As Byte
        cmd40(0) = select_addr_value
        cmd40(1) = 3
        cmd40(2) = 0
        cmd40(3) = 0
        cmd40(4) = 0
        cmd40(5) = 31
        ' The CRC covers indexes 0 to 5; UBound returns 5 here.
        lrc = CRC16(cmd40, UBound(cmd40))
        ' ReDim Preserve grows the array from 6 to 8 bytes and keeps the first six.
        ReDim Preserve cmd40(0 To 7)
        ' The CRC is appended low byte first. For a CRC of 0x1234, byte 6 is 0x34 and byte 7 is
        ' 0x12.
        cmd40(6) = lrc Mod 256
        cmd40(7) = lrc \ 256
        SerialPort1.Write(cmd40, 0, 8)
        ' If the previous poll got no valid reply, the flag is still 55, so the shown error count
        ' is updated from the two counters before this send is counted.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' Reset before the reply arrives; only a reply with a valid CRC sets it back to 88.
        flay_receive_error = 55
        ' Logs the sent frame only on tab 2 with the receive area open. The time is written
        ' without zero padding, for example 9:5:3.
        If (TabControl1.SelectedIndex = 2) And (flay_receive_arer = 55) Then
            Dim data4 As Byte
            Dim strdata As String
            strdata = ""
            For Each data4 In cmd40
                strdata = strdata & String.Format("{0:X2} ", data4)
            Next
            With RichTextBox_receive
                .Text = .Text & "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & strdata & vbCrLf

            End With
        End If
        Exit Sub
loop27:
    End Sub


    ''' <summary>
    ''' Keeps only digits, backspace (Chr(8)) and the decimal point; Handled = True drops any other
    ''' key before it reaches the box.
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
    ''' The poll interval takes whole milliseconds, so the decimal point is not allowed here.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Builds a function 6 frame from fixed bytes with the standard CRC suffix. Its 8-byte reply is
    ''' only handled as intended while flay_receive_static is 1, as Button1_Click arranges.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo loop3637
        Dim lrc As Integer
        Dim cmd71() As Byte
        ReDim cmd71(0 To 5)
        cmd71(0) = select_addr_value
        cmd71(1) = 6
        cmd71(2) = 0
        cmd71(3) = 206
        cmd71(4) = 18
        cmd71(5) = 52
        lrc = CRC16(cmd71, UBound(cmd71))
        ReDim Preserve cmd71(0 To 7)
        cmd71(6) = lrc Mod 256
        cmd71(7) = lrc \ 256
        ' Write errors jump to the end label and are ignored, so the caller is not told the send
        ' failed.
        SerialPort1.Write(cmd71, 0, 8)

        Exit Sub
loop3637:
    End Sub
    ''' <summary>
    ''' While checked, the typed interval is applied and the box is locked. Unchecking unlocks it
    ''' and sets 200 ms, not the autosend_time computed in AP32_Load.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        If CheckBox_sendtime.Checked = True Then
            Dim send_time_value As Integer
            send_time_value = Val(TextBox_sendtime.Text)
            ' Accepts 20 to 10000 ms inclusive; 19 or 10001 falls back to 200 and shows the
            ' message.
            If (send_time_value > 19) And (send_time_value < 10001) Then
                Timer1.Interval = send_time_value
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", vbAbortRetryIgnore Or vbYesNo, "提示")
            End If

            TextBox_sendtime.Enabled = False
        Else
            ' Unchecking lets the interval be edited again and restores the 200 ms default.
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If
    End Sub
    ''' <summary>
    ''' Sets the display mode that Timer1_Tick reads; RadioButton_dt below sets the blanking mode.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub
    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub
    ''' <summary>
    ''' Sends a function 90 frame with code 192 in byte 2 and zeros after it, framed like every
    ''' other command.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        Dim lrc1 As Integer
        On Error GoTo loop44
        Dim cmdbuff1() As Byte
        ReDim cmdbuff1(0 To 5)
        cmdbuff1(0) = select_addr_value
        cmdbuff1(1) = 90
        cmdbuff1(2) = 192
        cmdbuff1(3) = 0
        cmdbuff1(4) = 0
        cmdbuff1(5) = 0
        lrc1 = CRC16(cmdbuff1, UBound(cmdbuff1))
        ReDim Preserve cmdbuff1(0 To 7)
        cmdbuff1(6) = lrc1 Mod 256
        cmdbuff1(7) = lrc1 \ 256
        SerialPort1.Write(cmdbuff1, 0, 8)
        Exit Sub
loop44:
    End Sub

    ''' <summary>
    ''' Clears only the hex dump pane; no device state changes.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub
    ''' <summary>
    ''' Identical to Button_zero_Click except for code 193 in byte 2.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        Dim lrc1 As Integer
        On Error GoTo loop45
        Dim cmdbuff1() As Byte
        ReDim cmdbuff1(0 To 5)
        cmdbuff1(0) = select_addr_value
        cmdbuff1(1) = 90
        cmdbuff1(2) = 193
        cmdbuff1(3) = 0
        cmdbuff1(4) = 0
        cmdbuff1(5) = 0
        lrc1 = CRC16(cmdbuff1, UBound(cmdbuff1))
        ReDim Preserve cmdbuff1(0 To 7)
        cmdbuff1(6) = lrc1 Mod 256
        cmdbuff1(7) = lrc1 \ 256
        SerialPort1.Write(cmdbuff1, 0, 8)
        Exit Sub
loop45:
    End Sub
    ''' <summary>
    ''' Sends a function 90 frame whose byte 2 is chosen by the checked radio button and whose byte
    ''' 5 is i.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo loop47
        Dim i As Byte
        Dim lrc1 As Integer
        Dim max_value2(0 To 3) As Double
        Dim cmdbuff1() As Byte
        ReDim cmdbuff1(0 To 5)
        If (RadioButton_PHA.Checked = True) Or (RadioButton_PHB.Checked = True) Or (RadioButton_PHC.Checked = True) Then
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
        End If
        i = 0
        ' Only the first checked button in this order sets the code. If none is checked,
        ' hand_i_over keeps its value from the previous call.
        If RadioButton_IA.Checked = True Then
            hand_i_over = 194
        ElseIf RadioButton_VA.Checked = True Then
            hand_i_over = 195
        ElseIf RadioButton_IB.Checked = True Then
            hand_i_over = 196
        ElseIf RadioButton_VB.Checked = True Then
            hand_i_over = 197
        ElseIf RadioButton_IC.Checked = True Then
            hand_i_over = 198
        ElseIf RadioButton_VC.Checked = True Then
            hand_i_over = 199
        ElseIf RadioButton_PHA.Checked = True Then
            hand_i_over = 204
            i = max_value2(0) Mod 256
        ElseIf RadioButton_PHB.Checked = True Then
            hand_i_over = 205
            i = max_value2(1) Mod 256
        ElseIf RadioButton_PHC.Checked = True Then
            hand_i_over = 206
            i = max_value2(2) Mod 256
        End If
        ' Byte 5 carries i, which is 0 for the current and voltage choices.
        cmdbuff1(0) = select_addr_value
        cmdbuff1(1) = 90
        cmdbuff1(2) = hand_i_over
        cmdbuff1(3) = 0
        cmdbuff1(4) = 0
        cmdbuff1(5) = i
        lrc1 = CRC16(cmdbuff1, UBound(cmdbuff1))
        ReDim Preserve cmdbuff1(0 To 7)
        cmdbuff1(6) = lrc1 Mod 256
        cmdbuff1(7) = lrc1 \ 256
        SerialPort1.Write(cmdbuff1, 0, 8)
        Exit Sub
loop47:
    End Sub
    ''' <summary>
    ''' Sample counts are whole numbers, so only digits and backspace are accepted.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies or releases the sample count target and then clears every statistic, so averages
    ''' never mix samples taken under different targets.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim m As Integer
        If CheckBox_en_calt_count.Checked = True Then
            m = Val(TextBox_calt_count.Text)
            ' Accepts 10 to 30000 inclusive; anything else becomes 10 and shows the message.
            If (m > 9) And (m < 30001) Then
                calt_all_count = m
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", vbAbortRetryIgnore Or vbYesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            ' Unchecking unlocks the box and restores a target of 100, which differs from the 11
            ' set in AP32_Load.
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If
        ' Changing the sample count also clears all statistics. This block mirrors AP32_Load, and
        ' the two must stay in step.
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = &H0
        all_ia_value = &H0

        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = &H0
        all_ib_value = &H0

        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = &H0
        all_ic_value = &H0

        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = &H0
        all_va_value = &H0

        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = &H0
        all_vb_value = &H0

        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = &H0
        all_vc_value = &H0

        max_pa_value = -32767
        min_pa_value = 32767
        avg_pa_value = &H0
        all_pa_value = &H0

        max_pb_value = -32767
        min_pb_value = 32767
        avg_pb_value = &H0
        all_pb_value = &H0

        max_pc_value = -32767
        min_pc_value = 32767
        avg_pc_value = &H0
        all_pc_value = &H0

        max_qa_value = -32767
        min_qa_value = 32767
        avg_qa_value = &H0
        all_qa_value = &H0

        max_qb_value = -32767
        min_qb_value = 32767
        avg_qb_value = &H0
        all_qb_value = &H0

        max_qc_value = -32767
        min_qc_value = 32767
        avg_qc_value = &H0
        all_qc_value = &H0

        max_p_value = -327670
        min_p_value = 327670
        avg_p_value = &H0
        all_p_value = &H0

        max_q_value = -327670
        min_q_value = &H7FFF
        avg_q_value = &H0
        all_q_value = &H0

        max_s_value = &H0
        min_s_value = 327670
        avg_s_value = &H0
        all_s_value = &H0

        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = &H0
        all_pf_value = &H0

        max_f_value = &H0
        min_f_value = &H7A120
        avg_f_value = &H0
        all_f_value = &H0
        calt_count = 0
    End Sub

End Class
