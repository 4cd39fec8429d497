' Drives a Modbus-style serial exchange with the meter at select_addr_value. Timer1 sends a read
' request on each tick, and SerialPort_DataReceived parses the reply into the form's measurement
' arrays. The shared field flay_receive_static picks both the register block the tick requests and
' how the handler parses the reply, so the tab and button handlers set it before polling goes on.
' flay_receive_error carries a handshake between the two: the tick sets it to &H37 after sending,
' and a valid reply sets it to &H58. Load sets up the port and timing, and the calibration buttons
' send single 8-byte command frames outside the polling cycle.
Imports System.IO.Ports

Partial Public Class AGC44
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the port's event thread, not the UI thread, so each branch passes its hex dump to
    ''' RecieveRefreshMethod through Invoke. A branch reads only once BytesToRead reaches its full
    ''' frame length. Shorter bursts stay in the buffer, so a later event sees the frame as it
    ''' builds up.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error jumps to err_ and the handler returns without a report, so a failed
        ' read or Invoke drops that frame.
        On Error GoTo err_
        Dim Myarray() As Byte
        Dim Myarray_crc As Integer
        Dim crc As Integer
        Dim Myarraystring As [String]
        Dim data As Byte
        Dim i, j As Integer

        Dim port_array() As Byte
        Dim port_sts_string As [String]
        Dim port_crc As Integer
        Dim data_port As Byte
        Dim port_send_array() As Byte
        Dim port_send_string As [String]
        Dim crcm, crch As Integer
        Dim s, t As Integer

        ' Waits before counting bytes so a frame that arrives in several chunks is more likely
        ' complete; send_delay_time comes from the baud rate in AGC44_Load.
        TimeDelay(send_delay_time)
        Dim datanum As Integer = SerialPort1.BytesToRead
        If flay_receive_static = 0 Then
            ' A reply to the mode 0 request for 72 registers is 149 bytes: address, function, byte
            ' count, 144 data bytes at indices 3 to 146, and the CRC at 147 and 148.
            If datanum > 148 Then ''148 自己定的
                ReDim Myarray(datanum - 1)
                Myarraystring = ""
                ' The whole buffer is consumed. If stray bytes come before the frame, the fixed
                ' offsets below are misaligned, the CRC check fails and the bytes are discarded.
                SerialPort1.Read(Myarray, 0, datanum)
                ' The received CRC is stored low byte first. 146 is the index of the last data
                ' byte, the same convention the request builders use when they pass UBound.
                Myarray_crc = Myarray(147) + Myarray(148) * 256
                crc = CRC16(Myarray, 146)
                If Myarray_crc = crc Then
                    ' &H58 tells the next Timer1_Tick that this poll was answered, so the tick
                    ' leaves the error count alone.
                    flay_receive_error = &H58
                    ' j runs on from 0 to 71 across the six loops, so register j is read
                    ' big-endian from bytes 3+2j and 4+2j. For example, the first I_array value (j
                    ' = 12) comes from bytes 27 and 28.
                    j = 0
                    For i = 0 To 11
                        V_array(i) = Myarray(3 + 2 * j) * 256 + Myarray(4 + 2 * j)
                        j = j + 1
                    Next i
                    For i = 0 To 11
                        I_array(i) = Myarray(3 + 2 * j) * 256 + Myarray(4 + 2 * j)
                        j = j + 1
                    Next i
                    For i = 0 To 11
                        P_array(i) = Myarray(3 + 2 * j) * 256 + Myarray(4 + 2 * j)
                        If P_array(i) > 32767 Then P_array(i) = -(65536 - P_array(i))
                        j = j + 1
                    Next i
                    For i = 0 To 11
                        Q_array(i) = Myarray(3 + 2 * j) * 256 + Myarray(4 + 2 * j)
                        If Q_array(i) > 32767 Then Q_array(i) = -(65536 - Q_array(i))
                        j = j + 1
                    Next i
                    For i = 0 To 11
                        S_array(i) = Myarray(3 + 2 * j) * 256 + Myarray(4 + 2 * j)
                        j = j + 1
                    Next i
                    For i = 0 To 11
                        PF_array(i) = Myarray(3 + 2 * j) * 256 + Myarray(4 + 2 * j)
                        If PF_array(i) > 32767 Then PF_array(i) = -(65536 - PF_array(i))
                        j = j + 1
                    Next i
                    ' Builds a space-separated hex dump of the whole frame, two upper-case digits
                    ' per byte.
                    For Each data In Myarray
                        Myarraystring &= [String].Format("{0:X2} ", data)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), Myarraystring)
                End If
            End If
        ElseIf flay_receive_static = 1 Then
            ' Mode 1 expects the 8-byte reply to the write that send_mima_progarm sends: six
            ' bytes, then the CRC at indices 6 and 7.
            If datanum > 7 Then
                ReDim port_array(datanum - 1)
                port_sts_string = ""
                SerialPort1.Read(port_array, 0, datanum)
                port_crc = port_array(6) + port_array(7) * 256
                crc = CRC16(port_array, 5)
                If port_crc = crc Then
                    ' Byte 3 equal to 13 sets flay_set_range to 1, and any other value clears it.
                    ' Unlike the polling branches, this branch never sets flay_receive_error.
                    If port_array(3) = 13 Then
                        flay_set_range = 1
                    Else
                        flay_set_range = 0
                    End If
                    For Each data_port In port_array
                        port_sts_string &= [String].Format("{0:X2} ", data_port)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), port_sts_string)
                End If
            End If
        ElseIf flay_receive_static = 10 Then
            ' Mode 10 requests 72 registers starting at &H0100, so the reply has the same 149-byte
            ' layout as in mode 0.
            If datanum > 148 Then ''148 自己定的
                ReDim port_send_array(datanum - 1)
                port_send_string = ""
                SerialPort1.Read(port_send_array, 0, datanum)
                crcm = port_send_array(147)
                crch = port_send_array(148)
                crcm = crcm + crch * 256
                crc = CRC16(port_send_array, 146)
                If crcm = crc Then
                    flay_receive_error = &H58
                    s = 0
                    t = 0
                    For t = 0 To 11
                        ' Each value is a big-endian 32-bit number from bytes 3+4s to 6+4s, with s
                        ' running from 0 to 35 across the three loops. The top byte is multiplied
                        ' by the Double 16777216.0, so the sum is worked out in Double. As an
                        ' Integer product, a top byte of 128 or more would overflow. Example:
                        ' bytes 00 01 00 00 give 65536.
                        S_FKWH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1
                    Next t
                    For t = 0 To 11
                        S_FKVARH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1
                    Next t
                    For t = 0 To 11
                        S_NKWH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1
                    Next t

                    For Each data_port In port_send_array
                        port_send_string &= [String].Format("{0:X2} ", data_port)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), port_send_string)
                End If
            End If
        ElseIf flay_receive_static = 11 Then
            ' Mode 11 requests 78 registers (&H4E) starting at &H0148. The reply holds 156 data
            ' bytes at indices 3 to 158, with the CRC at 159 and 160, 161 bytes in all.
            If datanum > 160 Then
                ReDim port_send_array(datanum - 1)
                port_send_string = ""
                SerialPort1.Read(port_send_array, 0, datanum)
                crcm = port_send_array(159)
                crch = port_send_array(160)
                crcm = crcm + crch * 256
                crc = CRC16(port_send_array, 158)
                If crcm = crc Then
                    flay_receive_error = &H58
                    s = 0
                    t = 0

                    For t = 0 To 11
                        ' The first 48 data bytes hold twelve 32-bit values, read with s from 0 to
                        ' 11.
                        S_NKVARH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1
                    Next t
                    ' The code switches to 16-bit indexing here: s = 24 points at byte 3 + 48 =
                    ' 51, the first byte after the twelve 32-bit values. The five groups of four
                    ' use s from 24 to 43, ending at byte 90.
                    s = 24
                    For t = 0 To 3
                        A_P_ALL(t) = port_send_array(3 + 2 * s) * 256 + port_send_array(4 + 2 * s)
                        If A_P_ALL(t) > 32767 Then A_P_ALL(t) = -(65536 - A_P_ALL(t))
                        s = s + 1
                    Next t
                    For t = 0 To 3
                        A_Q_ALL(t) = port_send_array(3 + 2 * s) * 256 + port_send_array(4 + 2 * s)
                        If A_Q_ALL(t) > 32767 Then A_Q_ALL(t) = -(65536 - A_Q_ALL(t))
                        s = s + 1
                    Next t
                    For t = 0 To 3
                        A_S_ALL(t) = port_send_array(3 + 2 * s) * 256 + port_send_array(4 + 2 * s)
                        If A_S_ALL(t) > 32767 Then A_S_ALL(t) = -(65536 - A_S_ALL(t))
                        s = s + 1
                    Next t
                    For t = 0 To 3
                        A_PF_ALL(t) = port_send_array(3 + 2 * s) * 256 + port_send_array(4 + 2 * s)
                        If A_PF_ALL(t) > 32767 Then A_PF_ALL(t) = -(65536 - A_PF_ALL(t))
                        s = s + 1
                    Next t
                    For t = 0 To 3
                        A_F(t) = port_send_array(3 + 2 * s) * 256 + port_send_array(4 + 2 * s)
                        s = s + 1
                    Next t
                    ' Back to 32-bit indexing: s = 22 points at byte 3 + 88 = 91, right after the
                    ' 16-bit block. Each pass reads four values in a row, one into each array, so
                    ' the energy values are interleaved by t and not grouped per array.
                    s = 22
                    For t = 0 To 3
                        A_FKWH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1

                        A_FKVARH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1

                        A_NKWH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1

                        A_NKVARH(t) = port_send_array(3 + 4 * s) * 16777216.0 + port_send_array(4 + 4 * s) * 65536 + port_send_array(5 + 4 * s) * 256 + port_send_array(6 + 4 * s)
                        s = s + 1
                    Next t
                    For Each data_port In port_send_array
                        port_send_string &= [String].Format("{0:X2} ", data_port)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), port_send_string)
                End If
            End If
        End If
        Exit Sub
err_:
    End Sub


    ''' <summary>
    ''' Switches between the reading view and the test view, going by the button caption. Entering
    ''' the test view stops Timer1 so no read request shares the line with the command. It switches
    ''' the handler to mode 1 to parse the 8-byte reply, and keeps the command buttons disabled
    ''' while send_mima_progarm goes out between two autosend_time waits. Leaving the test view
    ''' restores mode 0 and restarts polling.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 1241
            Me.Height = 666
            TabControl1.Height = 666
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
            Me.Width = 1241
            Me.Height = 470
            TabControl1.Height = 470
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Resizes the form for the selected tab and sets flay_receive_static, so the next tick
    ''' requests the block that tab shows. Of all the tabs, only tab 3 turns Timer1 on here. The
    ''' others leave the timer as it was.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If TabControl1.SelectedIndex = 0 Then
            ' On tab 0 the mode follows the Button1 caption, so coming back to the tab keeps
            ' whichever view Button1 last chose.
            If Button1.Text = "产品调试、检验" Then
                Me.Width = 1241
                Me.Height = 470
                TabControl1.Height = 470
                flay_receive_static = 0
            ElseIf Button1.Text = "产品读数" Then
                Me.Width = 1241
                Me.Height = 666
                TabControl1.Height = 666
                flay_receive_static = 1
            End If
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            ' Tabs 1 and 2 both poll in mode 10. Tab 3 polls in mode 0, so its counters move.
            flay_receive_static = 10
            Me.Width = 1241
            Me.Height = 666
            TabControl1.Height = 666
        ElseIf TabControl1.SelectedIndex = 2 Then
            flay_receive_static = 10
            Me.Width = 1241
            Me.Height = 666
            TabControl1.Height = 666
        ElseIf TabControl1.SelectedIndex = 3 Then
            Me.Width = 881
            Me.Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0
            flay_receive_static = 0
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 4 Then
            ' Tab 4 zeroes the send and receive counters and clears the receive log. The caption
            ' of Button_display_receive decides whether the receive area is shown and whether
            ' saving is allowed.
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
                ' 55 equals &H37, the value Timer1_Tick compares flay_receive_arer against before
                ' it logs sent frames.
                flay_receive_arer = 55
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Stops polling first so no tick writes to the port while it closes. The 100 ms wait gives
    ''' work already under way time to finish. Errors while closing are ignored.
    ''' </summary>
    Private Sub AGC44_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo err_
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen Then ClosePortOnItsOwnThread(SerialPort1)
        Exit Sub
err_:
    End Sub

    ''' <summary>
    ''' Derives the timings from com_baud and resets the statistics. It then applies the stored port
    ''' settings and starts polling only if the port opened.
    ''' </summary>
    Private Sub AGC44_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temp1 As Integer = 80
        ' The poll interval shrinks as the baud rate rises and never drops below 300 ms. At 9600
        ' baud, 80 × 110 / 9600 × 200 is under 300, so the interval becomes 300.
        autosend_time = temp1 * 110 / com_baud
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then autosend_time = 300
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        ' The receive wait also shrinks as the baud rate rises. 80 × 11000 / 9600 is about 92 ms
        ' at 9600 baud. At 4800 baud it is about 183 ms, which the step below cuts by 50.
        send_delay_time = temp1 * 11000 / com_baud
        TextBox_vrange.Text = select_v_range
        TextBox_irange.Text = select_I_range
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If

        ' Each minimum starts high and each maximum low, so the first sample replaces both. The
        ' signed quantities (P, Q, PF) start their maximum below zero, and the unsigned ones start
        ' it at 0.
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
        If flay_clat_static Then
            Button1.Visible = False
        End If
        Me.Width = 1241
        Me.Height = 470
        TabControl1.Height = 470
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage1)

        ' PortName can't be changed while a SerialPort is open, so an open port is closed before
        ' it is set up again.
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
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Builds and sends one 8-byte read request for the current mode (address, function 3, start
    ''' register, register count, CRC), then counts the send.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo err_
        Dim Myarray(5) As Byte
        Dim crc As Integer
        ' flay_display_static is 1 after RadioButton_dt is chosen, and then every reading box is
        ' blanked on each tick. RadioButton_jt sets the flag back to 0.
        If flay_display_static = 1 Then
            TextBox_VA1.Text = ""
            TextBox_Va2.Text = ""
            TextBox_VA3.Text = ""
            TextBox_VA4.Text = ""
            TextBox_IA1.Text = ""
            TextBox_Ia2.Text = ""
            TextBox_IA3.Text = ""
            TextBox_IA4.Text = ""
            TextBox_PA1.Text = ""
            TextBox_Pa2.Text = ""
            TextBox_PA3.Text = ""
            TextBox_PA4.Text = ""
            TextBox_QA1.Text = ""
            TextBox_Qa2.Text = ""
            TextBox_QA3.Text = ""
            TextBox_QA4.Text = ""
            TextBox_SA1.Text = ""
            TextBox_Sa2.Text = ""
            TextBox_SA3.Text = ""
            TextBox_SA4.Text = ""
            TextBox_PFA1.Text = ""
            TextBox_PFA2.Text = ""
            TextBox_PFA3.Text = ""
            TextBox_PFA4.Text = ""

            TextBox_vb1.Text = ""
            TextBox_VB2.Text = ""
            TextBox_VB3.Text = ""
            TextBox_VB4.Text = ""
            TextBox_ib1.Text = ""
            TextBox_IB2.Text = ""
            TextBox_IB3.Text = ""
            TextBox_IB4.Text = ""
            TextBox_pb1.Text = ""
            TextBox_PB2.Text = ""
            TextBox_PB3.Text = ""
            TextBox_PB4.Text = ""
            TextBox_qb1.Text = ""
            TextBox_QB2.Text = ""
            TextBox_QB3.Text = ""
            TextBox_QB4.Text = ""
            TextBox_sb1.Text = ""
            TextBox_SB2.Text = ""
            TextBox_SB3.Text = ""
            TextBox_SB4.Text = ""
            TextBox_pfb1.Text = ""
            TextBox_PFB2.Text = ""
            TextBox_PFB3.Text = ""
            TextBox_PFB4.Text = ""

            TextBox_vc1.Text = ""
            TextBox_VC2.Text = ""
            TextBox_VC3.Text = ""
            TextBox_VC4.Text = ""
            TextBox_ic1.Text = ""
            TextBox_IC2.Text = ""
            TextBox_IC3.Text = ""
            TextBox_IC4.Text = ""
            TextBox_pc1.Text = ""
            TextBox_PC2.Text = ""
            TextBox_PC3.Text = ""
            TextBox_PC4.Text = ""
            TextBox_qc1.Text = ""
            TextBox_QC2.Text = ""
            TextBox_QC3.Text = ""
            TextBox_QC4.Text = ""
            TextBox_sc1.Text = ""
            TextBox_SC2.Text = ""
            TextBox_SC3.Text = ""
            TextBox_SC4.Text = ""
            TextBox_pfc1.Text = ""
            TextBox_PFC2.Text = ""
            TextBox_PFC3.Text = ""
            TextBox_PFC4.Text = ""
        End If
        ' Start register and count for each mode: mode 0 reads 72 registers from &H0001, mode 10
        ' reads 72 from &H0100, and mode 11 reads 78 from &H0148. Each count matches the length
        ' check in SerialPort_DataReceived.
        If flay_receive_static = 0 Then
            Myarray(0) = select_addr_value
            Myarray(1) = &H3
            Myarray(2) = &H0
            Myarray(3) = &H1
            Myarray(4) = &H0
            Myarray(5) = &H48
        ElseIf flay_receive_static = 10 Then
            Myarray(0) = select_addr_value
            Myarray(1) = &H3
            Myarray(2) = &H1
            Myarray(3) = &H0
            Myarray(4) = &H0
            Myarray(5) = &H48
        ElseIf flay_receive_static = 11 Then
            Myarray(0) = select_addr_value
            Myarray(1) = &H3
            Myarray(2) = &H1
            Myarray(3) = &H48
            Myarray(4) = &H0
            Myarray(5) = &H4E
        End If
        ' The CRC covers bytes 0 to 5 and is appended low byte first. For example, a CRC of &HABCD
        ' puts &HCD in byte 6 and &HAB in byte 7. ReDim Preserve grows the array to eight bytes
        ' and keeps the request.
        crc = CRC16(Myarray, UBound(Myarray))
        ReDim Preserve Myarray(7)
        Myarray(6) = crc Mod 256
        Myarray(7) = crc \ 256
        SerialPort1.Write(Myarray, 0, 8)
        ' This check runs before the counter rises and before the flag is reset, so it shows
        ' whether the previous request got a valid reply.
        If flay_receive_error <> &H58 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' Marks this request as unanswered until SerialPort_DataReceived accepts a reply and sets
        ' &H58.
        flay_receive_error = &H37

        ' And evaluates both sides. The sent frame is added to the log only on tab 2, and only
        ' when flay_receive_arer is &H37.
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = &H37 Then
            Dim port_send_string As String
            Dim port_send_array As Byte
            port_send_string = ""
            For Each port_send_array In Myarray
                port_send_string &= [String].Format("{0:X2} ", port_send_array)
            Next
            RichTextBox_receive.Text = RichTextBox_receive.Text & "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & port_send_string & vbCrLf
        End If

        Exit Sub
err_:
    End Sub
    ''' <summary>
    ''' Lets through digits, backspace (Chr(8)) and the decimal point. Setting Handled swallows
    ''' every other typed key.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same filter, but without the decimal point, since the interval is a whole number of
    ''' milliseconds.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Sends function 6 (write one register) to register &amp;H00CE with a fixed two-byte value.
    ''' Button1_Click switches to mode 1 before calling this, so the mode 1 branch of
    ''' SerialPort_DataReceived parses the 8-byte reply.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo err_
        Dim Myarray(5) As Byte
        Dim crc As Integer

        Myarray(0) = select_addr_value
        Myarray(1) = &H6

        Myarray(2) = &H0
        Myarray(3) = &HCE
        Myarray(4) = &H12
        Myarray(5) = &H34
        crc = CRC16(Myarray, UBound(Myarray))
        ReDim Preserve Myarray(7)
        Myarray(6) = crc Mod 256
        Myarray(7) = crc \ 256
        SerialPort1.Write(Myarray, 0, 8)
        Exit Sub
err_:
    End Sub
    ''' <summary>
    ''' When checked, the typed interval is used if it lies from 20 to 10000 ms inclusive; otherwise
    ''' it falls back to 200 ms. Val returns 0 for text that isn't a number, which fails the range
    ''' test. The text box stays locked while the box is checked.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim temp As Integer
        If CheckBox_sendtime.Checked Then
            temp = Val(TextBox_sendtime.Text)
            If temp > 19 And temp < 10001 Then
                Timer1.Interval = temp
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            ' Unchecking resets the interval to 200 ms, not to the value computed in AGC44_Load.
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
    ''' Sends a command with function byte &amp;HCE, sub-code &amp;HC0 and three zero bytes. It is
    ''' framed and CRC'd the same way as the read requests, and no reply is checked here.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo err_
        Dim Myarray(5) As Byte
        Dim crc As Integer

        Myarray(0) = select_addr_value
        Myarray(1) = &HCE


        Myarray(2) = &HC0

        Myarray(3) = &H0
        Myarray(4) = &H0
        Myarray(5) = &H0
        crc = CRC16(Myarray, UBound(Myarray))
        ReDim Preserve Myarray(7)
        Myarray(6) = crc Mod 256
        Myarray(7) = crc \ 256
        SerialPort1.Write(Myarray, 0, 8)
        Exit Sub
err_:
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""

    End Sub

    ''' <summary>
    ''' Builds the same frame as Button_zero_Click, with sub-code &amp;HC1.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo err_
        Dim Myarray(5) As Byte
        Dim crc As Integer

        Myarray(0) = select_addr_value
        Myarray(1) = &HCE

        Myarray(2) = &HC1

        Myarray(3) = &H0
        Myarray(4) = &H0
        Myarray(5) = &H0
        crc = CRC16(Myarray, UBound(Myarray))
        ReDim Preserve Myarray(7)
        Myarray(6) = crc Mod 256
        Myarray(7) = crc \ 256
        SerialPort1.Write(Myarray, 0, 8)
        Exit Sub
err_:
    End Sub


    ''' <summary>
    ''' Picks a sub-code from &amp;HC2 to &amp;HCE according to the checked radio button, and sends
    ''' it in the same &amp;HCE command frame as Button_zero_Click.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo err_
        Dim temp1 As Byte
        Dim Myarray(5) As Byte
        Dim crc As Integer
        temp1 = 0
        ' hand_i_over is not a local variable, so if no radio button is checked it keeps the
        ' sub-code from the previous click and that code is sent again.
        If RadioButton_IA.Checked Then
            hand_i_over = &HC3

        ElseIf RadioButton_VA.Checked Then
            hand_i_over = &HC2
        ElseIf RadioButton_IB.Checked Then
            hand_i_over = &HC5
        ElseIf RadioButton_VB.Checked Then
            hand_i_over = &HC4
        ElseIf RadioButton_IC.Checked Then
            hand_i_over = &HC7
        ElseIf RadioButton_VC.Checked Then
            hand_i_over = &HC6
        ElseIf RadioButton_PA.Checked Then
            hand_i_over = &HC8
        ElseIf RadioButton_PB.Checked Then
            hand_i_over = &HC9
        ElseIf RadioButton_PC.Checked Then
            hand_i_over = &HCA
        ElseIf RadioButton_PHA.Checked Then
            hand_i_over = &HCC
            temp1 = 0
        ElseIf RadioButton_PHB.Checked Then
            hand_i_over = &HCD
            temp1 = 0
        ElseIf RadioButton_PHC.Checked Then
            hand_i_over = &HCE
            temp1 = 0
        End If


        Myarray(0) = select_addr_value
        Myarray(1) = &HCE


        Myarray(2) = hand_i_over

        Myarray(3) = &H0
        Myarray(4) = &H0
        Myarray(5) = temp1
        crc = CRC16(Myarray, UBound(Myarray))
        ReDim Preserve Myarray(7)
        Myarray(6) = crc Mod 256
        Myarray(7) = crc \ 256
        SerialPort1.Write(Myarray, 0, 8)
        Exit Sub
err_:
    End Sub

End Class
