' Handles serial replies and UI state for the DUL24X_V5 form. The shared flay_receive_static value
' picks how SerialPort_DataReceived parses a frame: 0 for a 24-word block, 1 for a short reply, 2
' for a 33-word block, 3 for the grouped arrays. Button1_Click and TabControl1_Selected set that
' mode, and they also toggle Timer1 and resize the form. Frames that pass the CRC check fill the
' form's arrays and are shown as hex in TextBoxRecieve through Invoke. FormClosed stops Timer1
' before closing the port.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the SerialPort worker thread, so the UI is updated only through
    ''' TextBoxRecieve.Invoke. If fewer bytes than the mode needs have arrived, nothing is read and
    ''' they stay buffered for a later event.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error jumps to Out and ends the handler silently, leaving the arrays as they
        ' were.
        On Error GoTo Out
        Dim n_receivebytes As Integer
        Dim n_crc16 As Integer
        ' Waits before reading so more of the frame has time to arrive, because the event can fire
        ' after only part of it.
        TimeDelay(send_delay_time)
        n_receivebytes = SerialPort1.BytesToRead()
        ' Each branch checks a minimum count (more than 66, 7, 70 or 72 bytes) so that every fixed
        ' index it reads exists.
        If flay_receive_static = 0 Then
            If (n_receivebytes > 66) Then
                Dim readBuffer(n_receivebytes - 1) As Byte
                Dim str_buffer As String
                str_buffer = ""
                SerialPort1.Read(readBuffer, 0, n_receivebytes)
                ' The CRC is stored low byte first. For example, bytes 0x34 at 65 and 0x12 at 66
                ' give 0x1234.
                n_crc16 = readBuffer(65) + readBuffer(66) * 256
                If CRC16(readBuffer, 64) = n_crc16 Then
                    flay_receive_error = &H58
                    ' Data words start at byte 3 and are big-endian. The 24 words use bytes 3 to
                    ' 50.
                    For n_in = 0 To 23
                        vi_array(n_in) = readBuffer(3 + 2 * n_in) * 256 + readBuffer(4 + 2 * n_in)
                        ' Turns the unsigned 16-bit value into two's-complement signed. For
                        ' example, 65534 becomes -(65536-65534) = -2.
                        If vi_array(n_in) > 32767 Then
                            vi_array(n_in) = -(65536 - vi_array(n_in))
                        End If
                    Next
                    ' Builds a string such as "01 03 30 " of the whole buffer, including any bytes
                    ' after the CRC.
                    For Each b As Byte In readBuffer
                        str_buffer += String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {str_buffer})

                Else

                End If
                ' Return skips the Out label. The same holds for the later Returns.
                Return
            Else

            End If
        ElseIf flay_receive_static = 1 Then
            If (n_receivebytes > 7) Then
                Dim readBuffer(n_receivebytes - 1) As Byte
                Dim str_buffer As String
                str_buffer = ""
                SerialPort1.Read(readBuffer, 0, n_receivebytes)
                ' A short reply has its CRC at bytes 6 and 7. No array is updated here, only the
                ' hex display.
                n_crc16 = readBuffer(6) + readBuffer(7) * 256
                If CRC16(readBuffer, 5) = n_crc16 Then
                    For Each b As Byte In readBuffer
                        str_buffer += String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {str_buffer})

                Else

                End If
                Return
            Else

            End If
        ElseIf flay_receive_static = 2 Then
            If (n_receivebytes > 70) Then
                Dim readBuffer(n_receivebytes - 1) As Byte
                Dim str_buffer As String
                str_buffer = ""
                SerialPort1.Read(readBuffer, 0, n_receivebytes)
                ' In this mode the CRC is taken from the last two bytes received, not from a fixed
                ' offset.
                n_crc16 = readBuffer(n_receivebytes - 2) + readBuffer(n_receivebytes - 1) * 256
                ' CByte fails when the count minus 3 is above 255. The error handler then ends the
                ' call with nothing updated.
                If CRC16(readBuffer, CByte(n_receivebytes - 3)) = n_crc16 Then
                    flay_receive_error = &H58
                    ' 33 unsigned words fill bytes 3 to 68 and are stored without sign conversion.
                    For n_in = 0 To 32
                        har_value_array(n_in) = readBuffer(3 + 2 * n_in) * 256 + readBuffer(4 + 2 * n_in)
                    Next
                    For Each b As Byte In readBuffer
                        str_buffer += String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {str_buffer})

                Else

                End If
                Return
            Else

            End If
        ElseIf flay_receive_static = 3 Then
            If (n_receivebytes > 72) Then
                Dim readBuffer(n_receivebytes - 1) As Byte
                Dim str_buffer As String
                str_buffer = ""
                SerialPort1.Read(readBuffer, 0, n_receivebytes)
                n_crc16 = readBuffer(n_receivebytes - 2) + readBuffer(n_receivebytes - 1) * 256
                If CRC16(readBuffer, CByte(n_receivebytes - 3)) = n_crc16 Then
                    flay_receive_error = &H58
                    ' n_buffer is a running word index across all the groups below, so the order
                    ' of the loops fixes each field's position in the frame.
                    Dim n_buffer As Integer
                    n_buffer = 0
                    For n_in = 0 To 2
                        ' yu and yi take words 0-5. fu and fi take words 6-11 unsigned. fp, fq, fs
                        ' and fpf take 4 words each (12-27). hu and hi take words 28-33, which
                        ' ends at byte 70.
                        yu_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        If yu_array(n_in) > 32767 Then
                            yu_array(n_in) = -(65536 - yu_array(n_in))
                        End If
                        n_buffer += 1
                    Next
                    For n_in = 0 To 2
                        yi_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        If yi_array(n_in) > 32767 Then
                            yi_array(n_in) = -(65536 - yi_array(n_in))
                        End If
                        n_buffer += 1
                    Next
                    ' The fu, fi, fs, hu and hi groups are kept unsigned. The others get the
                    ' signed conversion.
                    For n_in = 0 To 2
                        fu_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        n_buffer += 1
                    Next
                    For n_in = 0 To 2
                        fi_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        n_buffer += 1
                    Next
                    For n_in = 0 To 3
                        fp_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        If fp_array(n_in) > 32767 Then
                            fp_array(n_in) = -(65536 - fp_array(n_in))
                        End If
                        n_buffer += 1
                    Next
                    For n_in = 0 To 3
                        fq_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        If fq_array(n_in) > 32767 Then
                            fq_array(n_in) = -(65536 - fq_array(n_in))
                        End If
                        n_buffer += 1
                    Next
                    For n_in = 0 To 3
                        fs_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        n_buffer += 1
                    Next
                    For n_in = 0 To 3
                        fpf_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        If fpf_array(n_in) > 32767 Then
                            fpf_array(n_in) = -(65536 - fpf_array(n_in))
                        End If
                        n_buffer += 1
                    Next
                    For n_in = 0 To 2
                        hu_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        n_buffer += 1
                    Next
                    For n_in = 0 To 2
                        hi_array(n_in) = readBuffer(3 + 2 * n_buffer) * 256 + readBuffer(4 + 2 * n_buffer)
                        n_buffer += 1
                    Next
                    For Each b As Byte In readBuffer
                        str_buffer += String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {str_buffer})

                Else

                End If
            Else

            End If
        End If
        Return
Out:
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button caption doubles as the state flag, so renaming either caption breaks the
        ' toggle.
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468
            ' Timer1 is stopped and the buttons are disabled so that no other send overlaps this
            ' exchange. Mode 1 makes the reply be parsed as the short frame.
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
            ' Controls are enabled again only after the delay that follows the send, which leaves
            ' time for the reply to be handled.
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
            ' Back to mode 0 with Timer1 running, and the form shrinks to the compact layout.
            flay_receive_static = 0
            Timer1.Enabled = True

        End If
    End Sub


    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' Keeps the radio buttons in step with flay_display_static each time a tab is selected.
        If flay_display_static = 0 Then
            RadioButton_jt.Checked = True
        ElseIf flay_display_static = 1 Then
            RadioButton_dt.Checked = True
        End If

        ' Every tab resets the mode to 0 and restarts Timer1, so an unfinished Button1 exchange
        ' state does not carry over.
        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            ' The caption is reset so it matches the compact size set just below.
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
            ' Entering tab 2 clears the send, receive and error counters and the receive box.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            ' The size and flay_receive_arer follow the current Button_display_receive caption: 0
            ' with the receive area hidden, 55 with it shown and saving enabled.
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
    ''' Errors during shutdown are swallowed through On Error.
    ''' </summary>
    Private Sub DUL24X_V5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo Out
        ' Timer1 is stopped first so it cannot start another exchange while the port is being
        ' closed.
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen Then
            ' The port is closed through ClosePortOnItsOwnThread only if it is open.
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Return
Out:
    End Sub


End Class
