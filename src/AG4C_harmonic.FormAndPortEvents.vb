' Event handlers for a form that reads a measuring device over SerialPort1 and shows its values.
' The data handler parses each reply according to flay_receive_static, a mode value shared with
' the tab and button handlers: 0 for the main measurement frame, 1 for a short acknowledgement, 2
' for 33 harmonic words, and 3 for the second set of readings. Decoded values go into shared
' fields and arrays, and a hex dump of each frame is sent to the UI thread. The mode must be set
' to match a request before its reply arrives, because the handler picks the frame layout from the
' mode alone. Load sets the timing values and opens the port, and FormClosed stops the timer and
' closes the port.
Partial Public Class AG4C_harmonic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SerialPort raises DataReceived on a secondary thread, so this handler only writes shared
    ''' fields and reaches the text box through Invoke. If fewer bytes than the current mode needs
    ''' have arrived, nothing is read and the bytes stay buffered for the next event.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error, such as an index past the end of a short frame, jumps to the end and
        ' the frame is dropped without a message.
        On Error GoTo last
        ' Waits before counting the buffer so more of the frame can arrive; Load derives
        ' send_delay_time from the baud rate.
        Call TimeDelay(send_delay_time)
        Dim i, j, k As Integer
        Dim n, d As Byte

        Dim a As Integer
        Dim b As Integer
        Dim receivedData(), receivedData1(), receivedData2(), receivedData3() As Byte
        Dim sendData As String = ""
        Dim sendData1 As String = ""
        Dim sendData2 As String = ""
        Dim sendData3 As String = ""

        ' The whole buffer is read in one call, so a frame is only parsed correctly if it arrives
        ' by itself and is complete.
        a = SerialPort1.BytesToRead
        If flay_receive_static = 0 Then
            ' Needs at least 93 bytes, because the checksum occupies indices 91 and 92.
            If a > 92 Then
                ReDim receivedData(a - 1)
                SerialPort1.Read(receivedData, 0, a)
                ' The checksum sits in bytes 91 and 92 with the low byte first, so bytes 0x34
                ' 0x12 give 0x1234.
                b = receivedData(91) + receivedData(92) * 256
                ' In every mode the length argument is one less than the index of the first
                ' checksum byte (90 here, 5 in mode 1, a - 3 in modes 2 and 3). On a mismatch the
                ' bytes are already consumed, so the frame is discarded with no display update.
                If CRC16(receivedData, 90) <> b Then
                    Exit Sub
                End If
                ' The value 88 is stored after a checksum passes in modes 0, 2 and 3, but not in
                ' mode 1.
                flay_receive_error = 88
                i = 0
                ' Data words are big-endian and start at byte 3, so word i sits at bytes 3 + 2i
                ' and 4 + 2i. Word 0 is a bit field.
                flay_err = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                ' Each flag takes one bit through a shift and Mod 2. For example, 0x0014 sets bits
                ' 2 and 4, so flay_err_rn7302_1 and flay_err_check_fram become 1 and the rest
                ' become 0.
                flay_err_init_addr_fram = flay_err Mod 2
                flay_err_init_addr_flash = (flay_err >> 1) Mod 2
                flay_err_rn7302_1 = (flay_err >> 2) Mod 2
                flay_err_rn7302_2 = (flay_err >> 3) Mod 2
                flay_err_check_fram = (flay_err >> 4) Mod 2
                flay_err_check_flash = (flay_err >> 5) Mod 2
                flay_err_pt100_1 = (flay_err >> 6) Mod 2
                flay_err_pt100_2 = (flay_err >> 7) Mod 2
                i = 1
                pt100_value(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                ' Converts the unsigned 16-bit word to two's complement. For example, 0xFF38 =
                ' 65336 becomes 0 - (65536 - 65336) = -200. The same conversion is used for the
                ' PF, P and Q words below.
                If pt100_value(0) > 32767 Then
                    pt100_value(0) = 0 - (65536 - pt100_value(0))
                End If
                i = i + 1
                pt100_value(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                If pt100_value(1) > 32767 Then
                    pt100_value(1) = 0 - (65536 - pt100_value(1))
                End If
                i = i + 1
                ' Each energy value spans two words with the low word first. The second word's
                ' bytes are weighted 16777216 and 65536, so words 0x0001 and 0x0002 give 1 + 2 *
                ' 65536 = 131073. Words 3 to 14 hold six such values.
                UAFKWH = receivedData(i * 2 + 3) * 256 + receivedData(i * 2 + 4)
                i = i + 1
                UAFKWH = UAFKWH + (receivedData(i * 2 + 3) * 16777216.0 + receivedData(i * 2 + 4) * 65536)
                i = i + 1
                UBFKWH = receivedData(i * 2 + 3) * 256 + receivedData(i * 2 + 4)
                i = i + 1
                UBFKWH = UBFKWH + (receivedData(i * 2 + 3) * 16777216.0 + receivedData(i * 2 + 4) * 65536)

                i = i + 1
                UCFKWH = receivedData(i * 2 + 3) * 256 + receivedData(i * 2 + 4) * 1
                i = i + 1
                UCFKWH = UCFKWH + (receivedData(i * 2 + 3) * 16777216.0 + receivedData(i * 2 + 4) * 65536)

                i = i + 1
                UANKWH = receivedData(i * 2 + 3) * 256 + receivedData(i * 2 + 4) * 1
                i = i + 1
                UANKWH = UANKWH + (receivedData(i * 2 + 3) * 16777216.0 + receivedData(i * 2 + 4) * 65536)
                i = i + 1
                UBNKWH = receivedData(i * 2 + 3) * 256 + receivedData(i * 2 + 4) * 1
                i = i + 1
                UBNKWH = UBNKWH + (receivedData(i * 2 + 3) * 16777216.0 + receivedData(i * 2 + 4) * 65536)

                i = i + 1
                UCNKWH = receivedData(i * 2 + 3) * 256 + receivedData(i * 2 + 4) * 1
                i = i + 1
                UCNKWH = UCNKWH + (receivedData(i * 2 + 3) * 16777216.0 + receivedData(i * 2 + 4) * 65536)

                ' Jumps to word 15 (bytes 33 and 34) for the three V words.
                i = 15
                V_array(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)

                i = i + 1
                V_array(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)

                i = i + 1
                V_array(2) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)

                i = 21
                I_array(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)

                i = i + 1
                I_array(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)

                i = i + 1
                I_array(2) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)

                i = i + 1
                PF_array(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                ' i has already moved on, but the sign fix applies only to the value just stored,
                ' so the order has no effect on the result.
                If PF_array(0) > 32767 Then
                    PF_array(0) = 0 - (65536 - PF_array(0))
                End If
                PF_array(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If PF_array(1) > 32767 Then
                    PF_array(1) = 0 - (65536 - PF_array(1))
                End If
                PF_array(2) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If PF_array(2) > 32767 Then
                    PF_array(2) = 0 - (65536 - PF_array(2))
                End If


                P_array(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If P_array(0) > 32767 Then
                    P_array(0) = 0 - (65536 - P_array(0))
                End If
                P_array(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If P_array(1) > 32767 Then
                    P_array(1) = 0 - (65536 - P_array(1))
                End If
                P_array(2) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If P_array(2) > 32767 Then
                    P_array(2) = 0 - (65536 - P_array(2))
                End If
                'Q_array
                Q_array(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If Q_array(0) > 32767 Then
                    Q_array(0) = 0 - (65536 - Q_array(0))
                End If
                Q_array(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If Q_array(1) > 32767 Then
                    Q_array(1) = 0 - (65536 - Q_array(1))
                End If
                Q_array(2) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                If Q_array(2) > 32767 Then
                    Q_array(2) = 0 - (65536 - Q_array(2))
                End If

                'S_array
                S_array(0) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                S_array(1) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                S_array(2) = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1
                'F
                F = receivedData(3 + i * 2) * 256 + receivedData(4 + i * 2)
                i = i + 1

                ' Formats each byte as two hex digits plus a space, so 0x0A becomes "0A ".
                For Each d In receivedData
                    sendData += String.Format("{0:X2} ", d)
                Next
                ' Invoke runs RecieveRefresh on the thread that owns the text box and blocks until
                ' it returns.
                TextBoxRecieve.Invoke(RecieveRefresh, New Object() {sendData})
                Exit Sub

            End If
        ElseIf flay_receive_static = 1 Then
            ' Mode 1 is a short reply of at least 8 bytes. It is only checked and echoed; no
            ' fields are updated.
            If a > 7 Then
                ReDim receivedData1(a - 1)
                SerialPort1.Read(receivedData1, 0, a)
                ' Same low-byte-first checksum, here at indices 6 and 7.
                k = receivedData1(6) + receivedData1(7) * 256
                If CRC16(receivedData1, 5) <> k Then
                    Exit Sub
                End If

                For Each n In receivedData1
                    sendData1 += String.Format("{0:X2} ", n)
                Next
                TextBoxRecieve.Invoke(RecieveRefresh, New Object() {sendData1})
                Exit Sub
            End If
        ElseIf flay_receive_static = 2 Then
            If a > 70 Then
                ReDim receivedData2(a - 1)
                SerialPort1.Read(receivedData2, 0, a)
                ' In modes 2 and 3 the checksum is taken from the last two bytes received rather
                ' than from a fixed position, so the frame length may vary above the minimum.
                k = receivedData2(a - 2) + receivedData2(a - 1) * 256
                If CRC16(receivedData2, a - 3) <> k Then
                    Exit Sub
                End If

                flay_receive_error = 88
                j = 0
                ' Copies 33 words (indices 0 to 32) from bytes 3 through 68. The a > 70 check
                ' ensures those bytes exist. The values are stored unsigned, with no sign
                ' conversion.
                Do
                    har_value_array(j) = receivedData2(3 + 2 * j) * 256 + receivedData2(4 + 2 * j)
                    j = j + 1
                Loop While j <= 32

                For Each n In receivedData2
                    sendData2 += String.Format("{0:X2} ", n)
                Next
                TextBoxRecieve.Invoke(RecieveRefresh, New Object() {sendData2})
                Exit Sub
            End If
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 fills elements 3 to 5 of the shared arrays, the same arrays whose elements 0
            ' to 2 come from mode 0.
            If a > 90 Then
                ReDim receivedData3(a - 1)
                SerialPort1.Read(receivedData3, 0, a)
                k = receivedData3(a - 2) + receivedData3(a - 1) * 256
                If CRC16(receivedData3, a - 3) <> k Then
                    Exit Sub
                End If
                flay_receive_error = 88
                i = 0
                ' These energy values use a 4-byte stride, so value i spans bytes 3 + 4i to 6 +
                ' 4i. The low word comes first, weighted 256 and 1, and the high word is weighted
                ' 16777216 and 65536.
                UA2FKWH = receivedData3(i * 4 + 3) * 256 + receivedData3(i * 4 + 4) * 1 + receivedData3(i * 4 + 5) * 16777216.0 + receivedData3(i * 4 + 6) * 65536
                i = i + 1
                UB2FKWH = receivedData3(i * 4 + 3) * 256 + receivedData3(i * 4 + 4) * 1 + receivedData3(i * 4 + 5) * 16777216.0 + receivedData3(i * 4 + 6) * 65536
                i = i + 1
                UC2FKWH = receivedData3(i * 4 + 3) * 256 + receivedData3(i * 4 + 4) * 1 + receivedData3(i * 4 + 5) * 16777216.0 + receivedData3(i * 4 + 6) * 65536
                i = i + 1
                UA2NKWH = receivedData3(i * 4 + 3) * 256 + receivedData3(i * 4 + 4) * 1 + receivedData3(i * 4 + 5) * 16777216.0 + receivedData3(i * 4 + 6) * 65536
                i = i + 1
                UB2NKWH = receivedData3(i * 4 + 3) * 256 + receivedData3(i * 4 + 4) * 1 + receivedData3(i * 4 + 5) * 16777216.0 + receivedData3(i * 4 + 6) * 65536
                i = i + 1
                UC2NKWH = receivedData3(i * 4 + 3) * 256 + receivedData3(i * 4 + 4) * 1 + receivedData3(i * 4 + 5) * 16777216.0 + receivedData3(i * 4 + 6) * 65536

                ' Here the V words start at word 12 (bytes 27 to 32), right after the six energy
                ' values in words 0 to 11.
                i = 12
                V_array(3) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)

                i = i + 1
                V_array(4) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)

                i = i + 1
                V_array(5) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)

                i = 18
                I_array(3) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)

                i = i + 1
                I_array(4) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)

                i = i + 1
                I_array(5) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)

                i = i + 1
                PF_array(3) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If PF_array(3) > 32767 Then
                    PF_array(3) = 0 - (65536 - PF_array(3))
                End If
                PF_array(4) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If PF_array(4) > 32767 Then
                    PF_array(4) = 0 - (65536 - PF_array(4))
                End If
                PF_array(5) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If PF_array(5) > 32767 Then
                    PF_array(5) = 0 - (65536 - PF_array(5))
                End If

                P_array(3) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If P_array(3) > 32767 Then
                    P_array(3) = 0 - (65536 - P_array(3))
                End If
                P_array(4) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If P_array(4) > 32767 Then
                    P_array(4) = 0 - (65536 - P_array(4))
                End If
                P_array(5) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If P_array(5) > 32767 Then
                    P_array(5) = 0 - (65536 - P_array(5))
                End If
                'Q_array
                Q_array(3) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If Q_array(3) > 32767 Then
                    Q_array(3) = 0 - (65536 - Q_array(3))
                End If
                Q_array(4) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If Q_array(4) > 32767 Then
                    Q_array(4) = 0 - (65536 - Q_array(4))
                End If
                Q_array(5) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                If Q_array(5) > 32767 Then
                    Q_array(5) = 0 - (65536 - Q_array(5))
                End If

                'S_array
                S_array(3) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                S_array(4) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                S_array(5) = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1
                'F
                F2 = receivedData3(3 + i * 2) * 256 + receivedData3(4 + i * 2)
                i = i + 1

                For Each d In receivedData3
                    sendData3 += String.Format("{0:X2} ", d)
                Next
                TextBoxRecieve.Invoke(RecieveRefresh, New Object() {sendData3})
                Exit Sub

            End If
        End If
' Reached when an error is raised or when no mode branch consumed a frame.
last:
    End Sub

    ''' <summary>
    ''' Toggles between the two captions, which also switches between mode 1 and mode 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Enlarges the form, stops the polling timer, sets mode 1 so the short reply to
        ' send_mima_progarm is parsed, and disables the action buttons until the exchange has had
        ' time to finish.
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            Me.TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            Me.TabControl1.Height = 468
            Me.Timer1.Enabled = False
            Me.Button1.Enabled = False
            Me.Button_zero.Enabled = False
            Me.Button_max.Enabled = False
            Me.Button_hand_cal.Enabled = False
            Me.Button_init.Enabled = False
            flay_receive_static = 1
            ' The first delay lets a reply already in flight finish before the mode-1 request goes
            ' out.
            Call TimeDelay(autosend_time)

            Me.TextBoxRecieve.Text = ""
            Call send_mima_progarm()
            Call TimeDelay(autosend_time)

            Me.Button1.Enabled = True
            Me.Button_zero.Enabled = True
            Me.Button_max.Enabled = True
            Me.Button_hand_cal.Enabled = True
            Me.Button_init.Enabled = True
        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            Me.TabControl1.Height = 328
            flay_receive_static = 0
            Timer1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Sets the receive mode and form size for each tab. Tabs 0, 3 and 4 use mode 0, tab 1 uses
    ''' mode 3 and tab 2 uses mode 2.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen
        ' Checked = 1 converts to True. flay_display_static decides which radio button group is
        ' checked on all three pages.
        If flay_display_static = 0 Then
            Me.RadioButton_jt.Checked = 1
            Me.RadioButton_jt2.Checked = 1
            Me.RadioButton_jt3.Checked = 1
        ElseIf flay_display_static = 1 Then
            Me.RadioButton_dt.Checked = 1
            Me.RadioButton_dt2.Checked = 1
            Me.RadioButton_dt3.Checked = 1
        End If

        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            ' Resets Button1's caption so that its next click enters mode 1 again.
            Button1.Text = "产品调试、检验"
            Me.Timer1.Enabled = True
            Me.Width = 931
            Me.Height = 358
            Me.TabControl1.Height = 328
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            Me.Width = 931
            Me.Height = 378
            Me.TabControl1.Height = 348
            flay_receive_arer = 0
            flay_receive_static = 3
            timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 2 Then
            Me.Width = 931
            Me.Height = 378
            Me.TabControl1.Height = 348
            flay_receive_arer = 0
            flay_receive_static = 2
            timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 3 Then
            Me.Width = 881
            Me.Height = 496
            Me.TabControl1.Height = 468
            flay_receive_arer = 0
            flay_receive_static = 0
            Me.Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 4 Then
            flay_receive_static = 0
            Me.Timer1.Enabled = True
            send_data_count = 0
            receive_data_count = 0
            Me.TextBox_send_count.Text = 0
            Me.TextBox_receive_count.Text = 0
            Me.TextBox_error_count.Text = 0
            Me.RichTextBox_receive.Text = ""
            ' The form size follows Button_display_receive's caption: the closed layout hides the
            ' receive area and disables saving.
            If Me.Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                Me.TabControl1.Height = 114
                Me.Height = 137
                Me.Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                ' &H37 marks the receive area as shown; every other branch sets flay_receive_arer
                ' back to 0.
                flay_receive_arer = &H37
                Me.Width = 543
                Me.TabControl1.Height = 274
                Me.Height = 308
                Me.Button_save_receive.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Errors during shutdown are ignored so that closing the form cannot fail.
    ''' </summary>
    Private Sub AG4C_harmonic_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo last
        Timer1.Enabled = False
        ' Stops the timer first, then pauses so any exchange it started can finish before the port
        ' closes.
        Call TimeDelay(100)
        If SerialPort1.IsOpen Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
last:
    End Sub

    ''' <summary>
    ''' Derives timing from com_baud, resets the statistics, sets the starting layout, and then
    ''' opens the port with the global settings.
    ''' </summary>
    Private Sub AG4C_harmonic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim num As Integer

        num = 80

        ' Both the scale and the result grow as the baud rate falls. At 9600 baud, 80 * 110 / 9600
        ' is about 0.92, and times 200 that is under 300, so the floor below gives a 300 ms timer.
        autosend_time = num * 110 / com_baud
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then autosend_time = 300
        Me.Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time

        ' At 9600 baud this is about 92 and is left as is. At 4800 it is about 183, and the next
        ' step reduces it by 50 to about 133.
        send_delay_time = num * 11000 / com_baud

        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If
        If flay_g = 0 Then
            Me.Text = "JP23双路三相四线智能变送器"
            TabPage_show.Text = "JP23第一回路"
            GroupBox_A.Text = "A相"
            GroupBox_B.Text = "B相"
            GroupBox_C.Text = "C相"

        ElseIf flay_g = 1 Then

        End If

        ' Each minimum starts at a high sentinel and each maximum at 0 or a low sentinel, so the
        ' first sample replaces both. The running totals and averages start at 0.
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

        ' P and Q can be negative, so their maxima start at -32767 rather than 0.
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

        ' The sample counter starts at 0, with a limit of 11.
        calt_count = 0
        calt_all_count = 11

        send_data_count = 0
        receive_data_count = 0
        Me.RichTextBox_receive.Text = ""
        Me.TextBox_send_count.Text = 0
        Me.TextBox_receive_count.Text = 0
        Me.TextBox_error_count.Text = 0
        Me.Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Me.Button_save_receive.Enabled = False

        ' When flay_clat_static is set, the mode-1 toggle button is hidden.
        If flay_clat_static Then
            Button1.Visible = False
        End If

        Me.Width = 931
        Me.Height = 358
        Me.TabControl1.Height = 328
        Me.TextBox_vrange.Focus()
        Me.TabControl1.SelectTab(Me.TabPage_show)

        ' Closes the port first, because port settings such as PortName cannot be changed while it
        ' is open.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)
        ' The timer is enabled only if OpenPort actually opened the port.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

End Class
