' Runs a polling loop over a serial port and decodes the device's replies for display. Timer1_Tick
' builds an 8-byte request, with the device address, a function code, four payload bytes and a
' CRC16 sent low byte first, and chooses it by the shared flay_receive_static mode.
' SerialPort_DataReceived uses the same mode to know how long a reply to expect and how to unpack
' it into the shared arrays. Tab changes, Button1 and form load set that mode, the window size and
' the timer, so the mode must be set before the timer sends. flay_receive_error is set to &H37
' when a request is sent and to &H58 when a valid reply arrives, and the tick uses it to update
' the error count.
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.DateAndTime





Partial Public Class ZP08
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Raised on the port's worker thread, so the only UI update goes through
    ''' TextBoxRecieve.Invoke. Errors are swallowed by the On Error jump to the end. If fewer bytes
    ''' than the current mode expects are buffered, nothing is read and they stay in the port buffer
    ''' for a later event.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        On Error GoTo tagerror
        ' Waits before counting the buffered bytes so that more of the reply can arrive. Load
        ' derives send_delay_time from the baud rate.
        TimeDelay(send_delay_time)

        ' The whole buffered count is read at once. A reply is then checked by the CRC in its last
        ' two bytes, so any extra bytes make the check fail.
        Dim iByte As Integer = SerialPort1.BytesToRead

        Dim crc1 As Integer
        Dim a_byte As Byte()
        Dim str1 As String
        Dim k, m, n As Integer
        Dim num_data As Byte
        Dim a_byte1 As Byte()
        Dim str As String
        Dim s As Integer
        Dim num_data3 As Byte
        Dim a_byte3 As Byte()
        Dim str3 As String
        Dim tt1, tt2, i As Integer
        Dim num_data4 As Byte
        Dim a_byte4 As Byte()
        Dim str4 As String
        Dim h, j, l, o, label_crc5, p As Integer
        If flay_receive_static = 0 Then
            ' Mode 0 asks for &H49 = 73 registers, so a full reply is 3 header bytes + 146 data
            ' bytes + 2 CRC bytes = 151 bytes, which is why more than 150 are needed.
            If iByte > 150 Then
                ReDim a_byte1(iByte - 1)
                str1 = ""

                SerialPort1.Read(a_byte1, 0, iByte)

                ' The CRC sits in bytes 149 and 150, low byte first. CRC16 receives the last index
                ' it covers (148), the same way the senders pass UBound.
                crc1 = a_byte1(149) + a_byte1(150) * 256

                If CRC16(a_byte1, 148) = crc1 Then
                    flay_receive_error = &H58
                    ' Register h is the big-endian pair at bytes 3+2h and 4+2h. Registers 0–7 go
                    ' to V_array, and vi_array keeps the raw unsigned values of registers 0–23.
                    For h = 0 To 7
                        V_array(h) = CInt(a_byte1(3 + 2 * h)) * 256 + CInt(a_byte1(4 + 2 * h))
                        vi_array(h) = V_array(h)
                        If V_array(h) > 32767 Then
                        End If
                    Next
                    For j = 8 To 15
                        I_array(j - 8) = CInt(a_byte1(3 + 2 * j)) * 256 + CInt(a_byte1(4 + 2 * j))
                        vi_array(j) = I_array(j - 8)
                        If I_array(j - 8) > 32767 Then
                        End If
                    Next
                    For l = 16 To 23
                        P_array(l - 16) = CInt(a_byte1(3 + 2 * l)) * 256 + CInt(a_byte1(4 + 2 * l))
                        vi_array(l) = P_array(l - 16)
                        ' Power values are signed 16-bit. For example, bytes FF 38 give 65336,
                        ' which becomes 0-(65536-65336) = -200.
                        If P_array(l - 16) > 32767 Then
                            P_array(l - 16) = 0 - (65536 - P_array(l - 16))
                        End If
                    Next
                    ' Registers 24–39 form eight 32-bit counters, with the high word first. For
                    ' example, registers 0001 and 0002 give 1*65536 + 2 = 65538.
                    For o = 24 To 39
                        If (o - 24) Mod 2 = 0 Then
                            FKWH((o - 24) \ 2) = CInt(a_byte1(3 + 2 * o)) * 256 + CInt(a_byte1(4 + 2 * o))
                        Else
                            FKWH((o - 24) \ 2) = FKWH((o - 24) \ 2) * 65536 + CInt(a_byte1(3 + 2 * o)) * 256 + CInt(a_byte1(4 + 2 * o))
                        End If
                    Next
                    ' Registers 40–55 fill NKWH the same way. Because p-24 and p-40 have the same
                    ' parity, even registers start a value and odd registers complete it.
                    For p = 40 To 55
                        If (p - 24) Mod 2 = 0 Then
                            NKWH((p - 40) \ 2) = CInt(a_byte1(3 + 2 * p)) * 256 + CInt(a_byte1(4 + 2 * p))
                        Else
                            NKWH((p - 40) \ 2) = NKWH((p - 40) \ 2) * 65536 + CInt(a_byte1(3 + 2 * p)) * 256 + CInt(a_byte1(4 + 2 * p))
                        End If
                    Next
                    ' Registers 56–63 (DV_array) and 64–71 (DI_array) are sign-extended like the
                    ' power values. Register 72 is read but not unpacked.
                    For k = 56 To 63
                        DV_array(k - 56) = CInt(a_byte1(3 + 2 * k)) * 256 + CInt(a_byte1(4 + 2 * k))
                        If DV_array(k - 56) > 32767 Then
                            DV_array(k - 56) = 0 - (65536 - DV_array(k - 56))
                        End If
                    Next
                    For m = 64 To 71
                        DI_array(m - 64) = CInt(a_byte1(3 + 2 * m)) * 256 + CInt(a_byte1(4 + 2 * m))
                        If DI_array(m - 64) > 32767 Then
                            DI_array(m - 64) = 0 - (65536 - DI_array(m - 64))
                        End If
                    Next
                    ' Builds a hex dump of every received byte, e.g. "01 03 92 …", for the receive
                    ' text box.
                    For Each num_data In a_byte1
                        str1 = str1 & String.Format("{0:X2} ", num_data)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), str1)
                Else
                End If
            Else

            End If
        ElseIf flay_receive_static = 1 Then
            ' Mode 1 is set by Button1 while it sends the single write frame. The expected answer
            ' is an 8-byte frame whose CRC, in bytes 6 and 7, covers bytes 0–5.
            If iByte > 7 Then
                ReDim a_byte(iByte - 1)
                str = ""

                SerialPort1.Read(a_byte, 0, iByte)
                label_crc5 = a_byte(6) + a_byte(7) * 256

                If CRC16(a_byte, 5) = label_crc5 Then
                    For Each num_data In a_byte
                        str = str & String.Format("{0:X2} ", num_data)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), str)
                End If
            Else

            End If
        ElseIf flay_receive_static = 2 Then
            ' Mode 2 asks for &H21 = 33 registers, which gives a reply of 3 + 66 + 2 = 71 bytes.
            ' The CRC is taken from the last two bytes received, not from fixed positions.
            If iByte > 70 Then
                ReDim a_byte3(iByte - 1)
                str3 = ""
                SerialPort1.Read(a_byte3, 0, iByte)
                s = (a_byte3(iByte - 2) + a_byte3(iByte - 1) * 256)
                '定值缓冲区
                If CRC16(a_byte3, iByte - 3) = s Then
                    flay_receive_error = &H58
                    ' Only the first 24 of the 33 registers are stored into F, with no sign
                    ' extension.
                    For tt1 = 0 To 23
                        F(tt1) = a_byte3(3 + 2 * tt1) * 256 + a_byte3(4 + 2 * tt1)
                    Next
                    For Each num_data3 In a_byte3
                        str3 = str3 & String.Format("{0:X2} ", num_data3)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), str3)
                Else
                End If
            Else

            End If
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 asks for &H22 = 34 registers, which gives a reply of 3 + 68 + 2 = 73 bytes.
            If iByte > 72 Then
                ReDim a_byte4(iByte - 1)
                str4 = ""
                SerialPort1.Read(a_byte4, 0, iByte)
                tt2 = a_byte4(iByte - 2) + a_byte4(iByte - 1) * 256
                '定值缓冲区
                If CRC16(a_byte4, iByte - 3) = tt2 Then
                    flay_receive_error = &H58
                    ' i is a running register index across all groups. The group sizes
                    ' 3+3+3+3+4+4+4+4+3+3 add up to the 34 registers requested, so the order of
                    ' these loops must match the device's register layout.
                    i = 0
                    For tt1 = 0 To 2
                        yu_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        If yu_array(tt1) > 32767 Then
                            yu_array(tt1) = 0 - (65536 - yu_array(tt1))
                        End If
                        i = i + 1
                    Next
                    For tt1 = 0 To 2
                        yi_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        If yi_array(tt1) > 32767 Then
                            yi_array(tt1) = 0 - (65536 - yi_array(tt1))
                        End If
                        i = i + 1
                    Next
                    ' fu_array, fi_array, fs_array, hu_array and hi_array are stored unsigned. The
                    ' yu, yi, fp, fq and fpf groups are sign-extended.
                    For tt1 = 0 To 2
                        fu_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)

                        i = i + 1
                    Next
                    For tt1 = 0 To 2
                        fi_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        i = i + 1
                    Next
                    For tt1 = 0 To 3
                        fp_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        If fp_array(tt1) > 32767 Then
                            fp_array(tt1) = 0 - (65536 - fp_array(tt1))
                        End If
                        i = i + 1
                    Next

                    For tt1 = 0 To 3
                        fq_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        If fq_array(tt1) > 32767 Then
                            fq_array(tt1) = 0 - (65536 - fq_array(tt1))
                        End If
                        i = i + 1
                    Next

                    For tt1 = 0 To 3
                        fs_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)

                        i = i + 1
                    Next

                    For tt1 = 0 To 3
                        fpf_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        If fpf_array(tt1) > 32767 Then
                            fpf_array(tt1) = 0 - (65536 - fpf_array(tt1))
                        End If
                        i = i + 1
                    Next

                    For tt1 = 0 To 2
                        hu_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        i = i + 1
                    Next

                    For tt1 = 0 To 2
                        hi_array(tt1) = a_byte4(3 + 2 * i) * 256 + a_byte4(4 + 2 * i)
                        i = i + 1
                    Next

                    For Each num_data4 In a_byte4
                        str4 = str4 & String.Format("{0:X2} ", num_data4)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), str4)
                Else
                End If

            End If
        End If

        Exit Sub
tagerror:
    End Sub

    ''' <summary>
    ''' Toggles between reading mode and a one-shot command mode, chosen by comparing the button's
    ''' current caption. The window heights differ between the two modes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""

            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468


            ' Stops polling and disables the command buttons so that no timer request or second
            ' command can overlap the write frame. Mode 1 makes the receive handler expect its
            ' 8-byte answer.
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            flay_receive_static = 1
            ' Each autosend_time wait blocks the UI thread, first before the write and then so
            ' that the answer can arrive before the buttons are enabled again.
            TimeDelay(autosend_time)
            Me.TextBoxRecieve.Text = ""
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
            ' Going back to reading restores mode 0 and restarts polling. This assumes the port is
            ' open.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps the radio buttons in step with flay_display_static, then sets the polling mode and
    ''' window size for the selected tab. Tabs 0 and 2 poll in mode 0, tab 1 polls in mode 2, and
    ''' tab 3 polls in mode 0 and resets the traffic counters.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        If flay_display_static = 0 Then
            Me.RadioButton_jt.Checked = True
        ElseIf flay_display_static = 1 Then
            Me.RadioButton_dt.Checked = True
        Else

        End If
        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            Button1.Text = "产品调试、检验"
            Timer1.Enabled = True
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            flay_receive_arer = 0

        ElseIf TabControl1.SelectedIndex = 1 Then
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            flay_receive_static = 2
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 2 Then
            Me.Width = 1191
            Me.Height = 588
            TabControl1.Height = 568
            flay_receive_arer = 0
            flay_receive_static = 0
            Timer1.Enabled = True

        ElseIf TabControl1.SelectedIndex = 3 Then
            flay_receive_static = 0
            Timer1.Enabled = True
            send_data_count = 0
            receive_data_count = 0
            Me.TextBox_send_count.Text = CStr(0)
            Me.TextBox_receive_count.Text = CStr(0)
            Me.TextBox_error_count.Text = CStr(0)
            Me.RichTextBox_receive.Text = ""
            ' The tab 3 layout depends on the current caption of Button_display_receive. In the
            ' collapsed layout the log is not shown and saving is disabled.
            If Me.Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                Me.TabControl1.Height = 114
                Me.Height = 137
                Me.Button_save_receive.Enabled = False

            ElseIf Me.Button_display_receive.Text = "关闭接收区" Then
                ' 55 is &H37, the same value Timer1_Tick tests in flay_receive_arer before it
                ' appends to the log.
                flay_receive_arer = 55
                Me.Width = 543
                Me.TabControl1.Height = 274
                Me.Height = 308
                Me.Button_save_receive.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Polling is stopped first, and then a short wait lets any tick in progress finish before the
    ''' port is closed. Errors are ignored.
    ''' </summary>
    Private Sub ZP08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo tagError
        Timer1.Enabled = False
        TimeDelay(100)

        If SerialPort1.IsOpen = True Then
            ClosePortOnItsOwnThread(SerialPort1)

        End If

        Exit Sub
tagError:

    End Sub

    ''' <summary>
    ''' Derives timing from the baud rate, resets the running statistics, shows the first tab and
    ''' opens the port from the shared com_* settings.
    ''' </summary>
    Private Sub ZP08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temp_long As Integer
        temp_long = 130
        ' For example, at 9600 baud 130*110/9600 = 1.49, CInt gives 1, and 1*200 = 200, which the
        ' minimum raises to 300 ms. At 1200 baud the result is 12*200 = 2400 ms.
        autosend_time = CInt(temp_long * 110 / com_baud)
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then
            autosend_time = 300
        End If
        Me.TextBox_vrange.Text = select_v_range
        Me.TextBox_irange.Text = select_I_range
        Me.Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        ' For example, at 9600 baud 130*11000/9600 = 148.96, which rounds to 149 and then becomes
        ' 99 after the reduction above 100.
        send_delay_time = CInt(temp_long * 11000 / com_baud)
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If

        ' Each maximum starts at or below the lowest expected sample and each minimum at or above
        ' the highest, so the first reading replaces both.
        max_ia_value = 0
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = 0

        max_ib_value = 0
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = 0

        max_ic_value = 0
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = 0

        max_vb_value = 0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = 0

        max_vc_value = 0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -32767
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = 0

        max_pb_value = -32767
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = 0

        max_pc_value = -32767
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -32767
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = 0

        max_qb_value = -32767
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = 0

        max_qc_value = -32767
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = -32767 * 10
        min_p_value = &H7FFF * 10
        avg_p_value = 0
        all_p_value = 0

        max_q_value = -32767 * 10
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = &H7FFF * 10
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
        Me.TextBox_send_count.Text = CStr(0)
        Me.TextBox_receive_count.Text = CStr(0)
        Me.TextBox_error_count.Text = CStr(0)
        Me.Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Button_save_receive.Enabled = False
        If flay_clat_static = True Then
            Button1.Visible = False
        Else

        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        Me.TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)


        ' The port is closed before its settings change, because the port settings are applied
        ' before it is opened.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)
        ' Polling runs only if OpenPort left the port open. This avoids writes to a closed port at
        ' every tick.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        flay_display_static = 0
        Me.RadioButton_jt.Checked = True
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Sends one request per tick according to flay_receive_static and updates the send and error
    ''' counters. Errors, such as a write to a closed port, are swallowed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo tagerror
        Dim crc As Integer
        Dim my_data_send(5) As Byte
        ' In display mode 1 every value box is blanked at each tick.
        If flay_display_static = 1 Then
            Me.TextBox_V1.Text = ""
            Me.TextBox_V2.Text = ""
            Me.TextBox_V3.Text = ""
            Me.TextBox_V4.Text = ""
            Me.TextBox_V5.Text = ""
            Me.TextBox_V6.Text = ""
            Me.TextBox_V7.Text = ""
            Me.TextBox_V8.Text = ""

            Me.TextBox_I1.Text = ""
            Me.TextBox_I2.Text = ""
            Me.TextBox_I3.Text = ""
            Me.TextBox_I4.Text = ""
            Me.TextBox_I5.Text = ""
            Me.TextBox_I6.Text = ""
            Me.TextBox_I7.Text = ""
            Me.TextBox_I8.Text = ""

            Me.TextBox_DV1.Text = ""
            Me.TextBox_DV2.Text = ""
            Me.TextBox_DV3.Text = ""
            Me.TextBox_DV4.Text = ""
            Me.TextBox_DV5.Text = ""
            Me.TextBox_DV6.Text = ""
            Me.TextBox_DV7.Text = ""
            Me.TextBox_DV8.Text = ""

            Me.TextBox_DI1.Text = ""
            Me.TextBox_DI2.Text = ""
            Me.TextBox_DI3.Text = ""
            Me.TextBox_DI4.Text = ""
            Me.TextBox_DI5.Text = ""
            Me.TextBox_DI6.Text = ""
            Me.TextBox_DI7.Text = ""
            Me.TextBox_DI8.Text = ""

            Me.TextBox_P1.Text = ""
            Me.TextBox_P2.Text = ""
            Me.TextBox_P3.Text = ""
            Me.TextBox_P4.Text = ""
            Me.TextBox_P5.Text = ""
            Me.TextBox_P6.Text = ""
            Me.TextBox_P7.Text = ""
            Me.TextBox_P8.Text = ""
        Else

        End If
        If flay_receive_static = 0 Then
            ' Mode 0 request: function 3, start register 0, count &H49. The 6-byte frame is
            ' extended to 8 bytes with the CRC low byte first.
            my_data_send(0) = select_addr_value
            my_data_send(1) = &H3
            my_data_send(2) = &H0
            my_data_send(3) = &H0
            my_data_send(4) = &H0
            my_data_send(5) = &H49
            crc = CRC16(my_data_send, UBound(my_data_send))
            ReDim Preserve my_data_send(7)
            my_data_send(6) = CByte(crc Mod 256)
            my_data_send(7) = CByte(crc \ 256)
            SerialPort1.Write(my_data_send, 0, 8)
        ElseIf flay_receive_static = 2 Then
            my_data_send(0) = select_addr_value
            my_data_send(1) = &H3
            ' The start register is flay_v_i*2, split big-endian. For example, flay_v_i = 200
            ' gives 400 = &H0190, so bytes 2 and 3 are 01 90.
            my_data_send(2) = CByte(flay_v_i * 2 \ 256)
            my_data_send(3) = CByte(flay_v_i * 2 Mod 256)
            my_data_send(4) = &H0
            my_data_send(5) = &H21
            crc = CRC16(my_data_send, UBound(my_data_send))
            ReDim Preserve my_data_send(7)
            my_data_send(6) = CByte(crc Mod 256)
            my_data_send(7) = CByte(crc \ 256)
            SerialPort1.Write(my_data_send, 0, 8)

        ElseIf flay_receive_static = 3 Then

            my_data_send(0) = select_addr_value
            my_data_send(1) = &H3
            my_data_send(2) = &H0
            my_data_send(3) = &H29
            my_data_send(4) = &H0
            my_data_send(5) = &H22
            crc = CRC16(my_data_send, UBound(my_data_send))
            ReDim Preserve my_data_send(7)
            my_data_send(6) = CByte(crc Mod 256)
            my_data_send(7) = CByte(crc \ 256)
            SerialPort1.Write(my_data_send, 0, 8)
        Else

        End If

        ' If the previous request got no valid reply, because flay_receive_error was not set to
        ' &H58, the error box shows send_data_count minus receive_data_count.
        If flay_receive_error <> &H58 Then
            TextBox_error_count.Text = CStr(send_data_count - receive_data_count)
        End If
        ' The counter is increased at each tick, in every mode, including modes that send no
        ' frame.
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' Marks the request as outstanding. The receive handler overwrites this with &H58 when a
        ' reply passes its CRC.
        flay_receive_error = &H37

        If (TabControl1.SelectedIndex = 2) And (flay_receive_arer = &H37) Then
            Dim strstr As String = ""
            Dim num_data As Byte
            ' After the ReDim the array holds 8 bytes, so the logged frame includes its CRC.
            For Each num_data In my_data_send
                strstr = strstr & String.Format("{0:X2} ", num_data)
            Next
            Me.RichTextBox_receive.Text = Me.RichTextBox_receive.Text & "发送:第" & send_data_count & " 次" & "  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & strstr & vbCrLf
        Else

        End If
        Exit Sub
tagerror:
    End Sub


    ''' <summary>
    ''' Accepts only digits, backspace (&amp;H8) and '.'. Any other key is swallowed by setting
    ''' Handled.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(&H8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(&H8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts only digits and backspace, because the send interval is a whole number of
    ''' milliseconds.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(&H8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends a single function 6 write to register &amp;H00CE with data bytes &amp;H12 &amp;H34.
    ''' Button1 sets mode 1 first, so the 8-byte echo is recognised.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo tagError


        Dim crc As Integer
        Dim valueforsend(5) As Byte
        valueforsend(0) = select_addr_value
        valueforsend(1) = &H6
        valueforsend(2) = &H0
        valueforsend(3) = &HCE
        valueforsend(4) = &H12
        valueforsend(5) = &H34
        crc = CRC16(valueforsend, UBound(valueforsend))
        ReDim Preserve valueforsend(7)
        valueforsend(6) = CByte(crc Mod 256)
        valueforsend(7) = CByte(crc \ 256)

        SerialPort1.Write(valueforsend, 0, 8)

        Exit Sub
tagError:

    End Sub


    ''' <summary>
    ''' When checked, this fixes the poll interval from the text box. Values from 20 to 10000 ms are
    ''' accepted, and anything else falls back to 200 ms.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim temp_time As Integer
        If CheckBox_sendtime.Checked = True Then
            ' Val reads only the leading number, so text such as "150ms" gives 150 and empty text
            ' gives 0.
            temp_time = CInt(Val(TextBox_sendtime.Text))
            If temp_time > 19 And temp_time < 10001 Then
                Timer1.Interval = temp_time
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = CStr(200)
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = CStr(200)
        End If
    End Sub

    ''' <summary>
    ''' Sends a command frame with function byte &amp;HCE and sub-code &amp;HC0. Button_max and
    ''' Button_hand_cal send the same layout with &amp;HC1 and &amp;HC2.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo tagError

        Dim crc As Integer
        Dim valueforsend(5) As Byte
        valueforsend(0) = select_addr_value
        valueforsend(1) = &HCE
        valueforsend(2) = &HC0
        valueforsend(3) = &H0
        valueforsend(4) = &H0
        valueforsend(5) = &H0
        crc = CRC16(valueforsend, UBound(valueforsend))
        ReDim Preserve valueforsend(7)
        valueforsend(6) = CByte(crc Mod 256)
        valueforsend(7) = CByte(crc \ 256)

        SerialPort1.Write(valueforsend, 0, 8)

        Exit Sub
tagError:
    End Sub

    ''' <summary>
    ''' Clears only the receive text box. The counters are not reset.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.TextBoxRecieve.Text = ""
    End Sub

    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo tagError

        Dim crc As Integer
        Dim valueforsend(5) As Byte
        valueforsend(0) = select_addr_value
        valueforsend(1) = &HCE
        valueforsend(2) = &HC1
        valueforsend(3) = &H0
        valueforsend(4) = &H0
        valueforsend(5) = &H0
        crc = CRC16(valueforsend, UBound(valueforsend))
        ReDim Preserve valueforsend(7)
        valueforsend(6) = CByte(crc Mod 256)
        valueforsend(7) = CByte(crc \ 256)

        SerialPort1.Write(valueforsend, 0, 8)

        Exit Sub
tagError:
    End Sub

    ''' <summary>
    ''' wValue is never assigned, so byte 5 of this frame is always 0.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo tagError

        Dim crc As Integer
        Dim wValue As Byte
        Dim valueforsend(5) As Byte
        Dim temp_db(3) As Double
        valueforsend(0) = select_addr_value
        valueforsend(1) = &HCE
        valueforsend(2) = &HC2
        valueforsend(3) = &H0
        valueforsend(4) = &H0
        valueforsend(5) = wValue
        crc = CRC16(valueforsend, UBound(valueforsend))
        ReDim Preserve valueforsend(7)
        valueforsend(6) = CByte(crc Mod 256)
        valueforsend(7) = CByte(crc \ 256)

        SerialPort1.Write(valueforsend, 0, 8)

        Exit Sub
tagError:
    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter as the send time box.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(&H8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
