' Decodes reply frames that arrive on SerialPort1 into shared fields of the form, and switches the
' window between tab layouts. The field flay_receive_static is the shared selector. Tab changes
' and Button1 set it to 0, 1, 2 or 3, and SerialPort_DataReceived uses it to choose the expected
' frame length, CRC span and byte layout. Decoding runs on the port's event thread and passes only
' a hex dump to the UI through TextBoxRecieve.Invoke. Load configures and opens the port and
' starts Timer1 only if the port opened; FormClosed stops Timer1 before it closes the port.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the SerialPort event thread, not the UI thread. A reply is read only once
    ''' BytesToRead exceeds the threshold for the current mode; shorter data stays unread in the
    ''' driver buffer for a later event. A frame whose CRC does not match is still read and then
    ''' discarded, so the fields keep their old values.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error, such as an index past the end of a buffer or Invoke on a closed form,
        ' jumps to label a and leaves without any report. Fields assigned before the error keep
        ' their new values.
        On Error GoTo a
        ' BytesToRead is sampled only after this wait of send_delay_time, so the length tests
        ' below see whatever part of the reply has arrived by then.
        TimeDelay(send_delay_time)
        Dim num = SerialPort1.BytesToRead
        ' Mode 0 is set by tabs 0, 3 and 4 and when leaving the Button1 debug view. Its frame
        ' fills entries 0 to 2 of the V, I, PF, P, Q and S arrays, plus F.
        If flay_receive_static = 0 Then
            ' At least 95 bytes are needed. The last field, F, is read from bytes 77 and 78, and
            ' the CRC is always taken from the final two bytes, whatever num is.
            If num > 94 Then
                Dim buffer_rec(num - 1) As Byte
                Dim str_rec As String = ""
                SerialPort1.Read(buffer_rec, 0, num)
                Dim rec_crc As Integer = 0
                ' The received CRC is little-endian, with the low byte at num-2 and the high byte
                ' at num-1; trailing bytes 34 12 give &H1234.
                rec_crc = CInt(buffer_rec(num - 2) + buffer_rec(num - 1) * 256)
                If CRC16(buffer_rec, 92) = rec_crc Then
                    ' Only a frame that passes its CRC check sets &H58 here; modes 2 and 3 do the
                    ' same, but mode 1 never does.
                    flay_receive_error = &H58
                    Dim jj As Integer = 0
                    ' Each 16-bit register is big-endian at offset 3 + 2*jj, which skips the first
                    ' three bytes. For jj=0, bytes 3 and 4 holding 01 05 give 261.
                    flay_err = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    ' Shifting right and then taking Mod 2 isolates one bit per flag, bits 0 to 7
                    ' of this register; higher bits are not kept.
                    flay_err_init_addr_fram = flay_err Mod 2
                    flay_err_init_addr_flash = (flay_err >> 1) Mod 2
                    flay_err_rn7302_1 = (flay_err >> 2) Mod 2
                    flay_err_rn7302_2 = (flay_err >> 3) Mod 2
                    flay_err_check_fram = (flay_err >> 4) Mod 2
                    flay_err_check_flash = (flay_err >> 5) Mod 2
                    flay_err_pt100_1 = (flay_err >> 6) Mod 2
                    flay_err_pt100_2 = (flay_err >> 7) Mod 2
                    jj = jj + 1
                    V_ALARM = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    pt100_value(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    ' Values above 32767 are read as two's complement, so 65534 becomes
                    ' -(65536-65534) = -2.
                    If pt100_value(0) > 32767 Then pt100_value(0) = -(65536 - pt100_value(0))
                    jj = jj + 1
                    pt100_value(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    If pt100_value(1) > 32767 Then pt100_value(1) = -(65536 - pt100_value(1))
                    jj = jj + 1
                    ' Each 32-bit counter spans two registers, low word first. The first word
                    ' gives the low 16 bits, and the next adds its high byte * 16777216 and its
                    ' low byte * 65536. Words 0001 and 0002 give 1 + 2*65536 = 131073.
                    UAFKWH = buffer_rec(jj * 2 + 3) * 256 + buffer_rec(jj * 2 + 4)
                    jj = jj + 1
                    ' The Double literal 16777216.0 keeps the high-byte product out of Integer
                    ' arithmetic, where 255 * 16777216 would overflow.
                    UAFKWH = UAFKWH + (buffer_rec(jj * 2 + 3) * 16777216.0 + buffer_rec(jj * 2 + 4) * &H10000)
                    jj = jj + 1
                    UBFKWH = buffer_rec(jj * 2 + 3) * 256 + buffer_rec(jj * 2 + 4)
                    jj = jj + 1
                    UBFKWH = UBFKWH + (buffer_rec(jj * 2 + 3) * 16777216.0 + buffer_rec(jj * 2 + 4) * &H10000)
                    jj = jj + 1
                    UCFKWH = buffer_rec(jj * 2 + 3) * 256 + buffer_rec(jj * 2 + 4) * 1
                    jj = jj + 1
                    UCFKWH = UCFKWH + (buffer_rec(jj * 2 + 3) * 16777216.0 + buffer_rec(jj * 2 + 4) * &H10000)
                    jj = jj + 1
                    UANKWH = buffer_rec(jj * 2 + 3) * 256 + buffer_rec(jj * 2 + 4) * 1
                    jj = jj + 1
                    UANKWH = UANKWH + (buffer_rec(jj * 2 + 3) * 16777216.0 + buffer_rec(jj * 2 + 4) * &H10000)
                    jj = jj + 1
                    UBNKWH = buffer_rec(jj * 2 + 3) * 256 + buffer_rec(jj * 2 + 4) * 1
                    jj = jj + 1
                    UBNKWH = UBNKWH + (buffer_rec(jj * 2 + 3) * 16777216.0 + buffer_rec(jj * 2 + 4) * &H10000)
                    jj = jj + 1
                    UCNKWH = buffer_rec(jj * 2 + 3) * 256 + buffer_rec(jj * 2 + 4) * 1
                    jj = jj + 1
                    UCNKWH = UCNKWH + (buffer_rec(jj * 2 + 3) * 16777216.0 + buffer_rec(jj * 2 + 4) * &H10000)
                    ' Jumps to register 16, at bytes 35 and 36, so registers 14 and 15 are not
                    ' read.
                    jj = 16
                    V_array(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    V_array(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    V_array(2) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    ' Registers 19 to 21 are skipped, and currents start at bytes 47 and 48.
                    jj = 22
                    I_array(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    I_array(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    I_array(2) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    PF_array(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    ' jj is advanced before the sign check here; the check reads the stored array
                    ' entry, so this order has no effect on the result.
                    If PF_array(0) > 32767 Then PF_array(0) = -(65536 - PF_array(0))
                    PF_array(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If PF_array(1) > 32767 Then PF_array(1) = -(65536 - PF_array(1))
                    PF_array(2) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If PF_array(2) > 32767 Then PF_array(2) = -(65536 - PF_array(2))
                    P_array(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If P_array(0) > 32767 Then P_array(0) = -(65536 - P_array(0))
                    P_array(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If P_array(1) > 32767 Then P_array(1) = -(65536 - P_array(1))
                    P_array(2) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If P_array(2) > 32767 Then P_array(2) = -(65536 - P_array(2))
                    Q_array(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If Q_array(0) > 32767 Then Q_array(0) = -(65536 - Q_array(0))
                    Q_array(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If Q_array(1) > 32767 Then Q_array(1) = -(65536 - Q_array(1))
                    Q_array(2) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If Q_array(2) > 32767 Then Q_array(2) = -(65536 - Q_array(2))
                    ' S values stay unsigned, unlike PF, P and Q, so a raw 65534 is stored as
                    ' 65534.
                    S_array(0) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    S_array(1) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    S_array(2) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    F = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    ' The dump covers the whole buffer, CRC bytes included, and the format "{0:X2}
                    ' " turns byte 10 into "0A ".
                    For Each b As Byte In buffer_rec
                        str_rec = str_rec & String.Format("{0:X2} ", b)
                    Next
                    ' Invoke blocks this event thread until the UI thread has run RecieveRefresh
                    ' with the dump, so the control is never written from the port thread.
                    TextBoxRecieve.Invoke(RecieveRefresh, str_rec)
                End If
            End If
        ElseIf flay_receive_static = 1 Then
            ' Mode 1 is set only by Button1's debug branch. Its CRC comes from fixed bytes 6 and 7
            ' rather than from the end of the buffer. No fields are decoded, and a valid frame is
            ' only shown as hex.
            If num > 7 Then
                Dim buffer_rec(num - 1) As Byte
                Dim str_rec As String = ""
                SerialPort1.Read(buffer_rec, 0, num)
                Dim rec_crc As Integer = 0
                rec_crc = CInt(buffer_rec(6) + buffer_rec(7) * 256)
                If CRC16(buffer_rec, 5) = rec_crc Then
                    For Each b As Byte In buffer_rec
                        str_rec = str_rec & String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, str_rec)
                End If
            End If
        ElseIf flay_receive_static = 2 Then
            ' Mode 2 is set by tab 2. Its 33 registers, indices 0 to 32, occupy bytes 3 to 68, and
            ' more than 70 bytes must be waiting before the frame is read.
            If num > 70 Then
                Dim buffer_rec(num - 1) As Byte
                Dim str_rec As String = ""
                SerialPort1.Read(buffer_rec, 0, num)
                Dim rec_crc As Integer = 0
                rec_crc = CInt(buffer_rec(num - 2) + buffer_rec(num - 1) * 256)
                ' The CRC length here is fixed at 68, as the fixed 92 is for circuit-one frames.
                If CRC16(buffer_rec, 68) = rec_crc Then
                    flay_receive_error = &H58
                    For i As Integer = 0 To 32
                        ' Entry i comes from bytes 3+2i and 4+2i; the last entry, i=32, uses bytes
                        ' 67 and 68.
                        har_value_array(i) = buffer_rec(3 + 2 * i) * 256 + buffer_rec(4 + 2 * i)
                    Next
                    For Each b As Byte In buffer_rec
                        str_rec = str_rec & String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, str_rec)
                End If
            End If
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 is set by tab 1. It fills entries 3 to 5 of the shared arrays, plus F2, so it
            ' leaves mode 0's entries 0 to 2 untouched.
            If num > 90 Then
                Dim buffer_rec(num - 1) As Byte
                Dim str_rec As String = ""
                SerialPort1.Read(buffer_rec, 0, num)
                Dim rec_crc As Integer = 0
                rec_crc = CInt(buffer_rec(num - 2) + buffer_rec(num - 1) * 256)
                If CRC16(buffer_rec, 88) = rec_crc Then
                    flay_receive_error = &H58
                    Dim jj As Integer = 0
                    ' Each 32-bit value sits in a 4-byte block at 3 + 4*jj. Bytes 3 and 4 of the
                    ' block form the low word and bytes 5 and 6 the high word, the same word order
                    ' as mode 0. The six blocks fill registers 0 to 11, so the return to 2-byte
                    ' steps at jj=12 starts at byte 27.
                    UA2FKWH = buffer_rec(jj * 4 + 3) * 256 + buffer_rec(jj * 4 + 4) * 1 + buffer_rec(jj * 4 + 5) * 16777216.0 + buffer_rec(jj * 4 + 6) * &H10000
                    jj = jj + 1
                    UB2FKWH = buffer_rec(jj * 4 + 3) * 256 + buffer_rec(jj * 4 + 4) * 1 + buffer_rec(jj * 4 + 5) * 16777216.0 + buffer_rec(jj * 4 + 6) * &H10000
                    jj = jj + 1
                    UC2FKWH = buffer_rec(jj * 4 + 3) * 256 + buffer_rec(jj * 4 + 4) * 1 + buffer_rec(jj * 4 + 5) * 16777216.0 + buffer_rec(jj * 4 + 6) * &H10000
                    jj = jj + 1
                    UA2NKWH = buffer_rec(jj * 4 + 3) * 256 + buffer_rec(jj * 4 + 4) * 1 + buffer_rec(jj * 4 + 5) * 16777216.0 + buffer_rec(jj * 4 + 6) * &H10000
                    jj = jj + 1
                    UB2NKWH = buffer_rec(jj * 4 + 3) * 256 + buffer_rec(jj * 4 + 4) * 1 + buffer_rec(jj * 4 + 5) * 16777216.0 + buffer_rec(jj * 4 + 6) * &H10000
                    jj = jj + 1
                    UC2NKWH = buffer_rec(jj * 4 + 3) * 256 + buffer_rec(jj * 4 + 4) * 1 + buffer_rec(jj * 4 + 5) * 16777216.0 + buffer_rec(jj * 4 + 6) * &H10000
                    jj = 12
                    V_array(3) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    V_array(4) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    V_array(5) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    ' Registers 15 to 17 are skipped, and currents start at bytes 39 and 40.
                    jj = 18
                    I_array(3) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    I_array(4) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    I_array(5) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    PF_array(3) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If PF_array(3) > 32767 Then PF_array(3) = -(65536 - PF_array(3))
                    PF_array(4) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If PF_array(4) > 32767 Then PF_array(4) = -(65536 - PF_array(4))
                    PF_array(5) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If PF_array(5) > 32767 Then PF_array(5) = -(65536 - PF_array(5))
                    P_array(3) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If P_array(3) > 32767 Then P_array(3) = -(65536 - P_array(3))
                    P_array(4) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If P_array(4) > 32767 Then P_array(4) = -(65536 - P_array(4))
                    P_array(5) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If P_array(5) > 32767 Then P_array(5) = -(65536 - P_array(5))
                    Q_array(3) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If Q_array(3) > 32767 Then Q_array(3) = -(65536 - Q_array(3))
                    Q_array(4) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If Q_array(4) > 32767 Then Q_array(4) = -(65536 - Q_array(4))
                    Q_array(5) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    If Q_array(5) > 32767 Then Q_array(5) = -(65536 - Q_array(5))
                    S_array(3) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    S_array(4) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    S_array(5) = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    ' F2, register 33, is read from bytes 69 and 70, the highest index this mode
                    ' reads.
                    F2 = buffer_rec(3 + jj * 2) * 256 + buffer_rec(4 + jj * 2)
                    jj = jj + 1
                    For Each b As Byte In buffer_rec
                        str_rec = str_rec & String.Format("{0:X2} ", b)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, str_rec)
                End If
            End If
        End If

        Exit Sub
a:
    End Sub


    ''' <summary>
    ''' Button1's caption is the state, and a click toggles it. The first caption opens the debug
    ''' view: Timer1 stops, the window grows, mode 1 is selected, and send_mima_progarm runs between
    ''' two waits of autosend_time while the action buttons are disabled. The second caption
    ''' restores mode 0, the smaller window and Timer1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468
            ' Timer1 stays off for the whole debug view; only the second-caption branch or a tab
            ' change turns it back on.
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            ' Mode 1 is set before send_mima_progarm, so a reply that arrives during the following
            ' wait is checked with mode 1's length and CRC rules.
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
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each tab sets its own window size and receive mode and re-enables Timer1. Three radio-button
    ''' groups are first synced from flay_display_static; values other than 0 or 1 leave them
    ''' unchanged.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen
        If flay_display_static = 0 Then
            RadioButton_jt.Checked = True
            RadioButton_jt2.Checked = True
            RadioButton_jt3.Checked = True
        ElseIf flay_display_static = 1 Then
            RadioButton_dt.Checked = True
            RadioButton_dt2.Checked = True
            RadioButton_dt3.Checked = True
        End If
        ' flay_receive_arer is cleared on tabs 0 to 3 and set only on tab 4, according to the
        ' receive-area caption.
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
            Me.Height = 378
            TabControl1.Height = 348
            flay_receive_arer = 0
            flay_receive_static = 3
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 2 Then
            Me.Width = 931
            Me.Height = 378
            TabControl1.Height = 348
            flay_receive_arer = 0
            flay_receive_static = 2
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 3 Then
            Me.Width = 881
            Me.Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0
            flay_receive_static = 0
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 4 Then
            flay_receive_static = 0
            Timer1.Enabled = True
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = CStr(0)
            TextBox_receive_count.Text = CStr(0)
            TextBox_error_count.Text = CStr(0)
            RichTextBox_receive.Text = ""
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

    ''' <summary>
    ''' Timer1 is disabled before the port is closed, with TimeDelay(100) in between. The port goes
    ''' through ClosePortOnItsOwnThread only if it is still open, and any error during shutdown is
    ''' swallowed.
    ''' </summary>
    Private Sub AG4C_harmonic_V2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo a
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Exit Sub
a:
    End Sub

    ''' <summary>
    ''' Sets up timing, titles, statistics and the port, in that order. The port settings come from
    ''' the com_* fields, so those must hold values before the form loads.
    ''' </summary>
    Private Sub AG4C_harmonic_V2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bytewidth = 80
        ' At 9600 baud this gives 80*110/9600*200 ≈ 183.3, which the floor raises to 300. The next
        ' assignment then sets 500, which Timer1 and the Button1 waits use.
        autosend_time = bytewidth * 110 / com_baud
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then autosend_time = 300
        autosend_time = 500
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = CStr(autosend_time)
        ' At 9600 baud, 80*11000/9600 ≈ 91.7 stays as it is because it is under 100. At 4800 baud
        ' the result is ≈ 183.3, which is reduced by 50 to ≈ 133.3.
        send_delay_time = bytewidth * 11000 / com_baud
        If send_delay_time > 100 Then send_delay_time = send_delay_time - 50
        If flay_g = 0 Then
            Me.Text = "JP23双路三相四线智能变送器"
            TabPage_show.Text = "JP23第一回路"
            GroupBox_A.Text = "A相"
            GroupBox_B.Text = "B相"
            GroupBox_C.Text = "C相"
        ElseIf flay_g = 1 Then

        End If
        ' Each max starts at a low bound and each min at a high bound, so the first reading
        ' compared against them replaces both; sums and averages start at 0.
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
        TextBox_send_count.Text = CStr(0)
        TextBox_receive_count.Text = CStr(0)
        TextBox_error_count.Text = CStr(0)
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Button_save_receive.Enabled = False
        ' When flay_clat_static is True, Button1 is hidden, so neither the debug view nor mode 1
        ' can be reached through it.
        If flay_clat_static = True Then
            Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)
        ' The port is closed before PortName and the other settings change, because SerialPort
        ' rejects a PortName change while it is open.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        ' OpenPort is called only after every setting has been assigned, so the port opens with
        ' the com_* values.
        OpenPort(SerialPort1)
        ' Polling starts only when the port opened. If Open throws, its error is shown and the
        ' timer stays off.
        Timer1.Enabled = SerialPort1.IsOpen
        ' Mode 0 and flay_receive_arer 0 are assigned after SelectTab, so Load ends in mode 0
        ' whatever the tab selection set.
        flay_receive_static = 0
        flay_receive_arer = 0
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

End Class
