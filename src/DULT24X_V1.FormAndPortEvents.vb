' Runs a serial-port device from a Windows form. A reply handler waits for enough bytes, checks
' the CRC and unpacks big-endian 16-bit registers into shared arrays. It then shows the raw frame
' as hex in the receive box. The shared field flay_receive_static selects which frame layout that
' handler expects, so the mode button, the tab handler and Load each set it before traffic in that
' mode. Load derives the Timer1 interval and the reply wait from com_baud, shows as many value
' boxes as flay_v_i asks for, seeds the min/max statistics and opens the port. Closing stops
' Timer1 before the port is closed.
Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler runs on the port's own worker thread, not the UI thread, so its only control
    ''' access goes through TextBoxRecieve.Invoke. It does nothing until more bytes are waiting than
    ''' the current mode needs. Then it drains every waiting byte in one Read, so a short frame
    ''' stays buffered for a later event, while a frame that fails its CRC is consumed and dropped
    ''' without any display.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error, such as an index past the end of a frame or a port closed mid-read,
        ' jumps to the label and ends the handler silently with no partial display.
        On Error GoTo wrong
        Dim index1, index2, m, crc_receive As Integer
        Dim temp_byte_array() As Byte
        Dim temp_byte As Byte
        ' Waits for the rest of the reply to arrive before counting bytes. The delay is derived
        ' from the baud rate in DULT24X_V1_Load.
        Call TimeDelay(send_delay_time)
        Dim temp As Integer
        Dim tempstring As String

        ' The count is taken once, after the wait; bytes arriving after this point are left for
        ' the next DataReceived event.
        temp = SerialPort1.BytesToRead
        ' Mode 0 is the regular reading frame, 1 the short reply after Button1_Click, and 2 and 3
        ' longer fixed layouts; any other value reads nothing and leaves the bytes in the port
        ' buffer.
        If flay_receive_static = 0 Then
            ' Needs at least 67 bytes: a three-byte header, data in bytes 3 to 64, and the CRC at
            ' indexes 65 and 66.
            If (temp > 66) Then
                ReDim temp_byte_array(temp - 1)
                tempstring = ""
                SerialPort1.Read(temp_byte_array, 0, temp)
                ' The CRC is stored low byte first, so bytes 34 and 12 (hex) give 1234 hex; in
                ' every branch the second CRC16 argument is the index just before the two CRC
                ' bytes.
                crc_receive = temp_byte_array(65) + temp_byte_array(66) * 256
                If (crc_receive = CRC16(temp_byte_array, 64)) Then
                    ' 88 marks a CRC-checked reply for code outside this handler; a CRC mismatch
                    ' leaves the flag as it was.
                    flay_receive_error = 88
                    For index1 = 0 To 23
                        ' Each value is a big-endian register starting at byte 3: value 0 uses
                        ' bytes 3 and 4, value 23 uses bytes 49 and 50, and bytes 51 to 64 are
                        ' covered by the CRC but not decoded.
                        vi_array(index1) = temp_byte_array(3 + 2 * index1) * 256 + temp_byte_array(4 + 2 * index1)
                        ' Two's complement: bytes FF FE give 65534, which becomes -2, while 7FFF
                        ' (32767) stays positive.
                        If vi_array(index1) > 32767 Then
                            vi_array(index1) = vi_array(index1) - 65536
                        End If
                    Next index1
                    For Each temp_byte In temp_byte_array
                        ' Each byte becomes two uppercase hex digits plus a space, so 10 becomes
                        ' "0A " and a 67-byte frame gives a 201-character line.
                        tempstring = tempstring & String.Format("{0:X2} ", temp_byte)
                    Next
                    ' Invoke runs RecieveRefreshMethod on the UI thread and waits for it to finish
                    ' before this handler continues.
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf Me.RecieveRefreshMethod), tempstring)
                End If
            End If
        ElseIf flay_receive_static = 1 Then  '界面密码修改
            ' Needs at least 8 bytes, with the CRC at indexes 6 and 7; this branch decodes nothing
            ' and leaves flay_receive_error unchanged, so the reply is only displayed.
            If (temp > 7) Then  '7+1	
                ReDim temp_byte_array(temp - 1)
                tempstring = ""
                SerialPort1.Read(temp_byte_array, 0, temp)
                crc_receive = temp_byte_array(6) + temp_byte_array(7) * 256
                If (crc_receive = CRC16(temp_byte_array, 5)) Then
                    For Each temp_byte In temp_byte_array
                        tempstring = tempstring & String.Format("{0:X2} ", temp_byte)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf Me.RecieveRefreshMethod), tempstring)
                End If
            End If
        ElseIf flay_receive_static = 2 Then  '画谐波
            ' Needs at least 71 bytes; unlike modes 0 and 1, the CRC comes from the last two bytes
            ' actually read, so a longer frame is still checked over its full length.
            If (temp > 70) Then
                ReDim temp_byte_array(temp - 1)
                tempstring = ""
                SerialPort1.Read(temp_byte_array, 0, temp)
                crc_receive = temp_byte_array(temp - 2) + temp_byte_array(temp - 1) * 256
                If (crc_receive = CRC16(temp_byte_array, temp - 3)) Then
                    flay_receive_error = 88
                    For index2 = 0 To 32
                        ' 33 values from bytes 3 to 68, with no sign conversion, so each lies
                        ' between 0 and 65535.
                        har_value_array(index2) = temp_byte_array(3 + 2 * index2) * 256 + temp_byte_array(4 + 2 * index2)
                    Next index2
                    For Each temp_byte In temp_byte_array
                        tempstring = tempstring & String.Format("{0:X2} ", temp_byte)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf Me.RecieveRefreshMethod), tempstring)
                End If
            End If
        ElseIf flay_receive_static = 3 Then    '幅角
            ' Needs at least 73 bytes: 34 registers in bytes 3 to 70, plus the CRC, which sits at
            ' 71 and 72 when exactly 73 bytes arrive.
            If (temp > 72) Then
                ReDim temp_byte_array(temp - 1)
                tempstring = ""
                SerialPort1.Read(temp_byte_array, 0, temp)
                crc_receive = temp_byte_array(temp - 2) + temp_byte_array(temp - 1) * 256
                If (crc_receive = CRC16(temp_byte_array, temp - 3)) Then
                    flay_receive_error = 88
                    ' m is a running register index shared by the ten loops below and never reset,
                    ' so each group starts where the previous one ended: yu 0-2, yi 3-5, fu 6-8,
                    ' fi 9-11, fp 12-15, fq 16-19, fs 20-23, fpf 24-27, hu 28-30, hi 31-33.
                    m = 0
                    For index1 = 0 To 2
                        yu_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        If yu_array(index1) > 32767 Then
                            yu_array(index1) = yu_array(index1) - 65536
                        End If
                        m = m + 1
                    Next index1
                    For index1 = 0 To 2
                        yi_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        If yi_array(index1) > 32767 Then
                            yi_array(index1) = yi_array(index1) - 65536
                        End If
                        m = m + 1
                    Next index1
                    For index1 = 0 To 2
                        ' fu, fi, fs, hu and hi skip the sign step and stay between 0 and 65535;
                        ' yu, yi, fp, fq and fpf are made signed.
                        fu_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        m = m + 1
                    Next index1
                    For index1 = 0 To 2
                        fi_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        m = m + 1
                    Next index1
                    For index1 = 0 To 3
                        ' This group has four values instead of three; its first register, m = 12,
                        ' is read from bytes 27 and 28.
                        fp_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        If fp_array(index1) > 32767 Then
                            fp_array(index1) = fp_array(index1) - 65536
                        End If
                        m = m + 1
                    Next index1
                    For index1 = 0 To 3
                        fq_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        If fq_array(index1) > 32767 Then
                            fq_array(index1) = fq_array(index1) - 65536
                        End If
                        m = m + 1
                    Next index1
                    For index1 = 0 To 3
                        fs_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        m = m + 1
                    Next index1
                    For index1 = 0 To 3
                        fpf_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        If fpf_array(index1) > 32767 Then
                            fpf_array(index1) = fpf_array(index1) - 65536
                        End If
                        m = m + 1
                    Next index1
                    For index1 = 0 To 2
                        hu_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        m = m + 1
                    Next index1
                    For index1 = 0 To 2
                        ' The last register, m = 33, uses bytes 69 and 70, which is why this
                        ' branch waits for 73 bytes.
                        hi_array(index1) = temp_byte_array(3 + 2 * m) * 256 + temp_byte_array(4 + 2 * m)
                        m = m + 1
                    Next index1
                    For Each temp_byte In temp_byte_array
                        tempstring = tempstring & String.Format("{0:X2} ", temp_byte)
                    Next
                    TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf Me.RecieveRefreshMethod), tempstring)
                End If
            End If

        End If
        Exit Sub
wrong:
    End Sub
    ''' <summary>
    ''' The button's caption serves as its state, so both caption strings here must match the
    ''' designer text exactly; any other caption makes a click do nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If (Button1.Text = "产品调试、检验") Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            ' Debug layout: 931 by 508 with a 468-high tab control, against 358 and 328 in the
            ' reading layout.
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468

            ' Timer1 and the mode buttons are turned off so nothing else starts while the mode 1
            ' exchange runs.
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            ' Set before sending, so any reply is parsed by the mode 1 branch of
            ' SerialPort_DataReceived rather than as a 67-byte reading frame.
            flay_receive_static = 1

            ' The first wait lets traffic from before the switch settle before the box is cleared;
            ' the second gives the reply to send_mima_progarm time to arrive before the controls
            ' return.
            Call TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""
            Call send_mima_progarm()
            Call TimeDelay(autosend_time)

            ' Timer1 stays off after this branch, so mode 1 lasts until the other caption is
            ' clicked or a tab is selected.
            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True

        ElseIf (Button1.Text = "产品读数") Then
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328

            ' Mode 0 is restored before Timer1 restarts, so the first reply is parsed as a reading
            ' frame.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' On each tab change, the radio buttons are first resynchronised from flay_display_static, and
    ''' a value other than 0 or 1 leaves them as they are. Tabs 0 to 2 then reset the receive mode
    ''' to 0, restart Timer1 and resize the form; any higher index gets only the radio update.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        If flay_display_static = 0 Then
            RadioButton_jt.Checked = True
        ElseIf flay_display_static = 1 Then
            RadioButton_dt.Checked = True
        End If


        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            ' Resetting the caption keeps Button1_Click's toggle in step with mode 0, which this
            ' tab always ends in.
            Button1.Text = "产品调试、检验"
            Timer1.Enabled = True

            '发送区/
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then

            ' Widest layout: 1191 by 588, with the tab control 568 high.
            Me.Width = 1191
            Me.Height = 588
            TabControl1.Height = 548 + 20
            flay_receive_arer = 0
            flay_receive_static = 0
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 2 Then
            flay_receive_static = 0
            Timer1.Enabled = True
            ' Tab 2 zeroes the send, receive and error counters and clears the log each time it is
            ' entered.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            ' The caption names the button's next action. "显示接收区" means the area is hidden
            ' (flay_receive_arer 0, short form, saving off), and "关闭接收区" means it is shown (55,
            ' taller form, saving on).
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = 55
                Me.Width = 543
                TabControl1.Height = 110 + 164
                Me.Height = 110 + 198
                Button_save_receive.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Timer1 stops first and a TimeDelay(100) pause follows, so an exchange already under way can
    ''' finish before ClosePortOnItsOwnThread closes the port. Any error during shutdown is
    ''' discarded.
    ''' </summary>
    Private Sub DULT24X_V1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo wrong
        Timer1.Enabled = False
        Call TimeDelay(100)
        If SerialPort1.IsOpen = True Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Exit Sub
wrong:
    End Sub

    ''' <summary>
    ''' Setup runs in a fixed order: timing from com_baud, value-box visibility from flay_v_i,
    ''' statistic start values, counters and layout, and finally the port. Timer1 is enabled only
    ''' once the port is open.
    ''' </summary>
    Private Sub DULT24X_V1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ssssssssspeed As Integer
        ssssssssspeed = 80
        ' 80 × 110 / com_baud, then × 200; at 9600 or 19200 baud the result falls below 300, so
        ' the floor sets it to 300. The same value becomes Timer1.Interval and is shown in
        ' TextBox_sendtime.
        autosend_time = (ssssssssspeed * 110) / com_baud
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then
            autosend_time = 300
        End If
        TextBox_fbl.Text = vi_range
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        ' 80 × 11000 / com_baud is 80 characters of 11 bits, scaled by 1000. At 9600 baud it is
        ' about 92 and kept; at 4800 it is about 183 and reduced by 50 to about 133. This is the
        ' wait at the top of SerialPort_DataReceived.
        send_delay_time = (ssssssssspeed * 11000) / com_baud
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If
        ' All 24 label and box pairs are hidden first, so only the branch chosen below decides
        ' what shows.
        Label_vi1.Visible = False
        TextBox_VI1.Visible = False
        Label_vi2.Visible = False
        TextBox_VI2.Visible = False
        Label_vi3.Visible = False
        TextBox_VI3.Visible = False
        Label_vi4.Visible = False
        TextBox_vi4.Visible = False
        Label_vi5.Visible = False
        TextBox_vi5.Visible = False
        Label_vi6.Visible = False
        TextBox_Vi6.Visible = False
        Label_vi7.Visible = False
        TextBox_Vi7.Visible = False
        Label_vi8.Visible = False
        TextBox_Vi8.Visible = False
        Label_vi9.Visible = False
        TextBox_vi9.Visible = False
        Label_vi10.Visible = False
        TextBox_vi10.Visible = False
        Label_vi11.Visible = False
        TextBox_vi11.Visible = False
        Label_vi12.Visible = False
        TextBox_vi12.Visible = False
        Label_vi1.Visible = False
        TextBox_VI1.Visible = False
        Label_vi13.Visible = False
        TextBox_vi13.Visible = False
        Label_vi14.Visible = False
        TextBox_vi14.Visible = False
        Label_vi15.Visible = False
        TextBox_vi15.Visible = False
        Label_vi16.Visible = False
        TextBox_vi16.Visible = False
        Label_vi17.Visible = False
        TextBox_vi17.Visible = False
        Label_vi18.Visible = False
        TextBox_vi18.Visible = False
        Label_vi19.Visible = False
        TextBox_vi19.Visible = False
        Label_vi20.Visible = False
        TextBox_vi20.Visible = False
        Label_vi21.Visible = False
        TextBox_vi21.Visible = False
        Label_vi22.Visible = False
        TextBox_vi22.Visible = False
        Label_vi23.Visible = False
        TextBox_vi23.Visible = False
        Label_vi24.Visible = False
        TextBox_vi24.Visible = False


        ' The first flay_v_i pairs are shown, with 0 and 1 both showing one pair; a value not
        ' listed, such as 7 or 9, leaves all 24 hidden.
        If flay_v_i = 0 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True

        ElseIf flay_v_i = 1 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True

        ElseIf flay_v_i = 2 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True

        ElseIf flay_v_i = 3 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
        ElseIf flay_v_i = 4 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
        ElseIf flay_v_i = 5 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
        ElseIf flay_v_i = 6 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
        ElseIf flay_v_i = 8 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
        ElseIf flay_v_i = 10 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
        ElseIf flay_v_i = 12 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
        ElseIf flay_v_i = 14 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
        ElseIf flay_v_i = 16 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
        ElseIf flay_v_i = 18 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
        ElseIf flay_v_i = 20 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
        ElseIf flay_v_i = 22 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_vi21.Visible = True
            TextBox_vi21.Visible = True
            Label_vi22.Visible = True
            TextBox_vi22.Visible = True

        ElseIf flay_v_i = 24 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_vi21.Visible = True
            TextBox_vi21.Visible = True
            Label_vi22.Visible = True
            TextBox_vi22.Visible = True
            Label_vi23.Visible = True
            TextBox_vi23.Visible = True
            Label_vi24.Visible = True
            TextBox_vi24.Visible = True
        End If

        ' Each max starts below and each min above the values it should see, so the first sample
        ' replaces both; sums and averages start at 0.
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

        ' Signed per-phase powers start at ±32767, and the totals below at ±327670, power factor
        ' at ±10000, and frequency min at 500000.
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
        min_q_value = 327670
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
        ' The counters, cleared log, "显示接收区" caption, flay_receive_arer 0 and disabled save button
        ' are the same pairing that TabControl1_Selected uses for a hidden receive area.
        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Button_save_receive.Enabled = False

        ' When flay_clat_static is True the mode button is hidden, so Button1_Click cannot move
        ' the form out of mode 0.
        If flay_clat_static = True Then
            Button1.Visible = False
        End If

        '发送区/
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328

        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)

        ' An open port cannot take a new PortName, so it is closed before the settings from the
        ' com_ fields are applied.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        ' If Open throws, its error is shown and the timer below is not enabled.
        OpenPort(SerialPort1)

        ' Timer1 runs only if OpenPort left the port open.
        Timer1.Enabled = SerialPort1.IsOpen
        ' Load ends in mode 0, with the jt radio checked and flay_display_static at 0, which is
        ' the state TabControl1_Selected restores the radios from.
        flay_receive_static = 0
        flay_receive_arer = 0

        RadioButton_jt.Checked = True
        flay_display_static = 0

        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub


End Class
