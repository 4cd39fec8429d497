' Drives the form's serial exchange with a metering device and decodes its replies into shared
' fields. The Load handler opens SerialPort1 with the stored settings, derives the receive pause
' and sets Timer1's period. Tab changes and Button1 then choose a receive mode in
' flay_receive_static and start or stop Timer1. Each DataReceived event reads whatever is buffered
' and checks the CRC16 for the current mode. On a match it unpacks big-endian 16-bit registers
' into voltage, current, power, energy, temperature or harmonic fields, then echoes the frame as
' hex to TextBoxRecieve. Because the mode, arrays and counters are form fields, the order in which
' tabs, the button and the port event run decides how the next frame is parsed.
Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    '-------变量定义---------------


    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error in the handler, such as an index past the end of a short frame or a
        ' failing Invoke, jumps to exit5107 and drops the frame without a message.
        On Error GoTo exit5107
        ' The pause from send_delay_time, set in the Load handler from the baud rate, runs before
        ' BytesToRead is sampled, so the count includes bytes that arrive during it.
        Call TimeDelay(send_delay_time)
        Dim buffer As Integer = SerialPort1.BytesToRead
        ' Local register index, which hides the form field of the same name that the Load handler
        ' resets. Register n of a reply sits at bytes 3+2n (high byte) and 4+2n (low byte).
        Dim calt_count As Integer
        Dim arh_buffer As Integer
        Dim value As Integer
        Dim data_buffer() As Byte
        Dim temp_string As String
        ' flay_receive_static picks the frame layout: 0 for the main readings, 1 for the short
        ' reply after send_mima_progarm, 2 for the harmonic table, 3 for readings stored in the
        ' upper array slots. Any other value reads nothing and leaves the bytes in the port.
        If flay_receive_static = 0 Then
            ' Frames of 94 bytes or fewer are left unread. The next DataReceived event sees them
            ' together with later bytes, so a split frame is parsed once enough of it has arrived.
            If buffer > 94 Then
                ReDim data_buffer(buffer - 1)
                temp_string = ""
                Call SerialPort1.Read(data_buffer, 0, buffer)
                ' The received CRC is the last two bytes, low byte first: bytes 0x34 then 0x12
                ' give 0x1234.
                arh_buffer = CInt(data_buffer(buffer - 2) + (data_buffer(buffer - 1) * 256))
                ' The checked length here is a fixed 92, as modes 2 and 3 fix theirs at 68
                ' and 88.
                value = CRC16(data_buffer, 92)
                If value = arh_buffer Then
                    ' Set to &H58 only when the CRC matches. A failed check leaves this flag and
                    ' every reading as they were.
                    flay_receive_error = &H58
                    calt_count = 0

                    ' Register 0 is a bit field, and each flag below takes one bit, starting from
                    ' bit 0. For 0x0005 the fram init flag and the first rn7302 flag are 1 and the
                    ' rest are 0.
                    flay_err = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    flay_err_init_addr_fram = flay_err Mod &H2
                    flay_err_init_addr_flash = (flay_err >> 1) Mod &H2
                    flay_err_rn7302_1 = (flay_err >> 2) Mod &H2
                    flay_err_rn7302_2 = (flay_err >> 3) Mod &H2
                    flay_err_check_fram = (flay_err >> 4) Mod &H2
                    flay_err_check_flash = (flay_err >> 5) Mod &H2
                    flay_err_pt100_1 = (flay_err >> 6) Mod &H2
                    flay_err_pt100_2 = (flay_err >> 7) Mod &H2


                    calt_count = 1
                    V_ALARM = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))

                    calt_count = 2
                    ' Registers 2 and 3 are signed. Values above 32767 are mapped to two's
                    ' complement, so 0xFFFF becomes -1 and 0x8000 becomes -32768.
                    pt100_value(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    If pt100_value(0) > 32767 Then
                        pt100_value(0) = -(65536 - pt100_value(0))
                    End If
                    calt_count += 1
                    pt100_value(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    If pt100_value(1) > 32767 Then
                        pt100_value(1) = -(65536 - pt100_value(1))
                    End If


                    calt_count += 1
                    ' Registers 4 to 15 hold six 32-bit totals, each stored as a low-word register
                    ' followed by a high-word register. Registers 4 = 0x0001 and 5 = 0x0002 give 1
                    ' + 2*65536 = 131073.
                    UAFKWH = CInt(data_buffer(calt_count * 2 + 3)) * 256 + CInt(data_buffer(calt_count * 2 + 4))
                    calt_count += 1
                    ' The Double literal 16777216.0 makes the top-byte term floating point, so a
                    ' high byte of 128 or more does not overflow Integer arithmetic.
                    UAFKWH = UAFKWH + (data_buffer(calt_count * 2 + 3) * 16777216.0 + data_buffer(calt_count * 2 + 4) * 65536)
                    calt_count += 1
                    UBFKWH = CInt(data_buffer(calt_count * 2 + 3)) * 256 + CInt(data_buffer(calt_count * 2 + 4))
                    calt_count += 1
                    UBFKWH = UBFKWH + (data_buffer(calt_count * 2 + 3) * 16777216.0 + data_buffer(calt_count * 2 + 4) * 65536)
                    calt_count += 1
                    UCFKWH = CInt(data_buffer(calt_count * 2 + 3)) * 256 + CInt(data_buffer(calt_count * 2 + 4)) * 1
                    calt_count += 1
                    UCFKWH = UCFKWH + (data_buffer(calt_count * 2 + 3) * 16777216.0 + data_buffer(calt_count * 2 + 4) * 65536)

                    calt_count += 1
                    UANKWH = CInt(data_buffer(calt_count * 2 + 3)) * 256 + CInt(data_buffer(calt_count * 2 + 4)) * 1
                    calt_count += 1
                    UANKWH = UANKWH + (data_buffer(calt_count * 2 + 3) * 16777216.0 + data_buffer(calt_count * 2 + 4) * 65536)
                    calt_count += 1
                    UBNKWH = CInt(data_buffer(calt_count * 2 + 3)) * 256 + CInt(data_buffer(calt_count * 2 + 4)) * 1
                    calt_count += 1
                    UBNKWH = UBNKWH + (data_buffer(calt_count * 2 + 3) * 16777216.0 + data_buffer(calt_count * 2 + 4) * 65536)
                    calt_count += 1
                    UCNKWH = CInt(data_buffer(calt_count * 2 + 3)) * 256 + CInt(data_buffer(calt_count * 2 + 4)) * 1
                    calt_count += 1
                    UCNKWH = UCNKWH + (data_buffer(calt_count * 2 + 3) * 16777216.0 + data_buffer(calt_count * 2 + 4) * 65536)

                    ' Registers 19 to 21 are skipped. The three voltages come from registers 16 to
                    ' 18 and the currents from 22 to 24.
                    calt_count = 16
                    V_array(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    V_array(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    V_array(2) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))

                    calt_count = 22
                    I_array(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    I_array(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    I_array(2) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1

                    ' From register 25 on, calt_count only moves forward: 25 to 27 fill PF_array,
                    ' 28 to 30 P_array, 31 to 33 Q_array, 34 to 36 S_array, and register 37 goes
                    ' to F. The signed ones use the same mapping as the pt100 values.
                    PF_array(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If PF_array(0) > 32767 Then
                        PF_array(0) = -(65536 - PF_array(0))
                    End If
                    PF_array(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If PF_array(1) > 32767 Then
                        PF_array(1) = -(65536 - PF_array(1))
                    End If
                    PF_array(2) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If PF_array(2) > 32767 Then
                        PF_array(2) = -(65536 - PF_array(2))
                    End If

                    P_array(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If P_array(0) > 32767 Then
                        P_array(0) = -(65536 - P_array(0))
                    End If
                    P_array(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If P_array(1) > 32767 Then
                        P_array(1) = -(65536 - P_array(1))
                    End If
                    P_array(2) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If P_array(2) > 32767 Then
                        P_array(2) = -(65536 - P_array(2))
                    End If


                    Q_array(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If Q_array(0) > 32767 Then
                        Q_array(0) = -(65536 - Q_array(0))
                    End If
                    Q_array(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If Q_array(1) > 32767 Then
                        Q_array(1) = -(65536 - Q_array(1))
                    End If
                    Q_array(2) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If Q_array(2) > 32767 Then
                        Q_array(2) = -(65536 - Q_array(2))
                    End If

                    S_array(0) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    S_array(1) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    S_array(2) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1

                    F = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1

                    ' The whole buffer is shown as space-separated hex, including any bytes past
                    ' the frame. Invoke marshals the string to the UI thread because DataReceived
                    ' runs on a worker thread.
                    For Each Byte0 As Byte In data_buffer
                        temp_string &= String.Format("{0:X2} ", Byte0)
                    Next
                    Me.TextBoxRecieve.Invoke(RecieveRefresh, temp_string)
                End If

            End If
        ElseIf flay_receive_static = 1 Then
            ' Mode 1 needs at least 8 bytes. The CRC covers bytes 0 to 4 and is compared with
            ' bytes 6 and 7, low byte first. Nothing is decoded here; a match only echoes the hex.
            If buffer > 7 Then
                Dim mana_ge_data_buffer() As Byte
                Dim mana_ge_temp_string As String
                Dim mana_ge_arh_buffer As Integer
                Dim mana_ge_value As Integer

                ReDim mana_ge_data_buffer(buffer - 1)
                mana_ge_temp_string = ""
                Call SerialPort1.Read(mana_ge_data_buffer, 0, buffer)
                mana_ge_arh_buffer = CInt(mana_ge_data_buffer(6) + (mana_ge_data_buffer(7) * 256))
                mana_ge_value = CRC16(mana_ge_data_buffer, 5)
                If mana_ge_value = mana_ge_arh_buffer Then
                    For Each Byte0 As Byte In mana_ge_data_buffer
                        mana_ge_temp_string &= String.Format("{0:X2} ", Byte0)
                    Next
                    Me.TextBoxRecieve.Invoke(RecieveRefresh, mana_ge_temp_string)
                End If
            End If
        ElseIf flay_receive_static = 2 Then
            If buffer > 70 Then
                ReDim data_buffer(buffer - 1)
                temp_string = ""
                Call SerialPort1.Read(data_buffer, 0, buffer)
                arh_buffer = CInt(data_buffer(buffer - 2) + (data_buffer(buffer - 1) * 256))
                ' The harmonic CRC length is fixed at 68, as the fixed 92 is for main readings.
                value = CRC16(data_buffer, 68)
                If value = arh_buffer Then
                    flay_receive_error = &H58
                    calt_count = 0
                    ' Registers 0 to 32 fill har_value_array(0) to (32) from bytes 3 to 68, which
                    ' the 71-byte minimum guarantees are present.
                    For calt_count = 0 To 32 Step 1
                        har_value_array(calt_count) = CInt(data_buffer(3 + (2 * calt_count))) * 256 + CInt(data_buffer(4 + (2 * calt_count)))
                    Next
                    For Each Byte0 As Byte In data_buffer
                        temp_string &= String.Format("{0:X2} ", Byte0)
                    Next
                    Me.TextBoxRecieve.Invoke(RecieveRefresh, temp_string)
                End If
            End If
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 writes slots 3 to 5 of the shared arrays, so it never overwrites what mode 0
            ' stores in slots 0 to 2.
            If buffer > 90 Then
                ReDim data_buffer(buffer - 1)
                temp_string = ""
                Call SerialPort1.Read(data_buffer, 0, buffer)
                arh_buffer = CInt(data_buffer(buffer - 2) + (data_buffer(buffer - 1) * 256))
                value = CRC16(data_buffer, 88)
                If value = arh_buffer Then
                    flay_receive_error = &H58
                    calt_count = 0

                    ' Six 32-bit totals take 4 bytes each from byte 3, in the same
                    ' low-word-then-high-word order as mode 0. For example, bytes 00 01 00 02 give
                    ' 1 + 2*65536 = 131073.
                    UA2FKWH = (data_buffer(calt_count * 4 + 3) * 256 + data_buffer(calt_count * 4 + 4) * 1 + data_buffer(calt_count * 4 + 5) * 16777216.0 + data_buffer(calt_count * 4 + 6) * 65536)
                    calt_count += 1
                    UB2FKWH = (data_buffer(calt_count * 4 + 3) * 256 + data_buffer(calt_count * 4 + 4) * 1 + data_buffer(calt_count * 4 + 5) * 16777216.0 + data_buffer(calt_count * 4 + 6) * 65536)
                    calt_count += 1
                    UC2FKWH = (data_buffer(calt_count * 4 + 3) * 256 + data_buffer(calt_count * 4 + 4) * 1 + data_buffer(calt_count * 4 + 5) * 16777216.0 + data_buffer(calt_count * 4 + 6) * 65536)
                    calt_count += 1
                    UA2NKWH = (data_buffer(calt_count * 4 + 3) * 256 + data_buffer(calt_count * 4 + 4) * 1 + data_buffer(calt_count * 4 + 5) * 16777216.0 + data_buffer(calt_count * 4 + 6) * 65536)
                    calt_count += 1
                    UB2NKWH = (data_buffer(calt_count * 4 + 3) * 256 + data_buffer(calt_count * 4 + 4) * 1 + data_buffer(calt_count * 4 + 5) * 16777216.0 + data_buffer(calt_count * 4 + 6) * 65536)
                    calt_count += 1
                    UC2NKWH = (data_buffer(calt_count * 4 + 3) * 256 + data_buffer(calt_count * 4 + 4) * 1 + data_buffer(calt_count * 4 + 5) * 16777216.0 + data_buffer(calt_count * 4 + 6) * 65536)

                    ' The energy block ends at register 11. Registers 12 to 14 are voltages, 15 to
                    ' 17 are skipped, 18 to 20 are currents, 21 to 32 fill the power factor, P, Q
                    ' and S slots, and register 33 goes to F2.
                    calt_count = 12
                    V_array(3) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    V_array(4) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    V_array(5) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count = 18
                    I_array(3) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    I_array(4) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    I_array(5) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1

                    PF_array(3) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If PF_array(3) > 32767 Then
                        PF_array(3) = -(65536 - PF_array(3))
                    End If
                    PF_array(4) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If PF_array(4) > 32767 Then
                        PF_array(4) = -(65536 - PF_array(4))
                    End If
                    PF_array(5) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If PF_array(5) > 32767 Then
                        PF_array(5) = -(65536 - PF_array(5))
                    End If

                    P_array(3) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If P_array(3) > 32767 Then
                        P_array(3) = -(65536 - P_array(3))
                    End If
                    P_array(4) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If P_array(4) > 32767 Then
                        P_array(4) = -(65536 - P_array(4))
                    End If
                    P_array(5) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If P_array(5) > 32767 Then
                        P_array(5) = -(65536 - P_array(5))
                    End If

                    Q_array(3) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If Q_array(3) > 32767 Then
                        Q_array(3) = -(65536 - Q_array(3))
                    End If
                    Q_array(4) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If Q_array(4) > 32767 Then
                        Q_array(4) = -(65536 - Q_array(4))
                    End If
                    Q_array(5) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    If Q_array(5) > 32767 Then
                        Q_array(5) = -(65536 - Q_array(5))
                    End If

                    S_array(3) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    S_array(4) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1
                    S_array(5) = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))
                    calt_count += 1

                    F2 = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))


                    ' Registers 34 to 40 are skipped. Register 41, at bytes 85 and 86, goes to
                    ' v24_value and lies within the 91-byte minimum.
                    calt_count = 41
                    v24_value = CInt(data_buffer(3 + (calt_count * 2))) * 256 + CInt(data_buffer(4 + (calt_count * 2)))

                    For Each Byte0 As Byte In data_buffer
                        temp_string &= String.Format("{0:X2} ", Byte0)
                    Next
                    Me.TextBoxRecieve.Invoke(RecieveRefresh, temp_string)

                End If
            End If

        End If

exit5107: Exit Sub
    End Sub

    ''' <summary>
    ''' Button1's caption holds the state. The first caption switches into the mode-1 exchange, and
    ''' the second returns to mode-0 polling. Any other caption does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then

            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468

            ' Timer1 is stopped and the action buttons are disabled around the exchange. Timer1 is
            ' not restarted in this branch, only by the other branch or by a tab change.
            Timer1.Enabled = False
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False

            ' Mode 1 is set before send_mima_progarm so that its reply is parsed by the
            ' short-frame branch of the receive handler.
            flay_receive_static = 1
            Call TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""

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

            flay_receive_static = 0
            Timer1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each tab sets the receive mode and form size and re-enables Timer1: tabs 0, 3 and 4 use mode
    ''' 0, tab 1 uses mode 3 and tab 2 uses mode 2. An index outside 0 to 4 changes only the radio
    ''' buttons.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        System.Windows.Forms.Form.ActiveForm.StartPosition = FormStartPosition.CenterScreen
        ' The three radio button sets mirror flay_display_static. Values other than 0 or 1 leave
        ' them as they are.
        If flay_display_static = 0 Then '0 is jt
            Me.RadioButton_jt.Checked = True
            Me.RadioButton_jt2.Checked = True
            Me.RadioButton_jt3.Checked = True
        ElseIf flay_display_static = 1 Then  '1 is dt
            Me.RadioButton_dt.Checked = True
            Me.RadioButton_dt2.Checked = True
            Me.RadioButton_dt3.Checked = True
        End If

        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0
            ' Resetting the caption makes the next Button1 press enter the mode-1 exchange again.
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
        ElseIf TabControl1.SelectedIndex = 2 Then ' HAR VALUE
            Me.Width = 931
            Me.Height = 378
            TabControl1.Height = 348

            flay_receive_arer = 0
            flay_receive_static = 2
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 3 Then ' VALUE
            Me.Width = 881
            Me.Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0

            flay_receive_static = 0
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 4 Then ' receive_send
            flay_receive_static = 0
            Timer1.Enabled = True
            ' Tab 4 zeroes the send and receive counters, their text boxes and the receive box
            ' each time it is selected.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = CStr(0)
            TextBox_receive_count.Text = CStr(0)
            TextBox_error_count.Text = CStr(0)
            RichTextBox_receive.Text = ""

            ' The layout follows Button_display_receive's caption. The first caption keeps the
            ' form small, with flay_receive_arer at 0 and saving off. The second enlarges it, sets
            ' flay_receive_arer to &H37 and enables saving.
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0 'display receive
                Me.Width = 543
                TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = &H37 'receive message
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If
    End Sub

    Private Sub AG4C_harmonic_V3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo exit5107
        ' Timer1 is stopped and a 100 pause runs before the port is closed, so no further tick
        ' starts during the close. Any error skips to the end.
        Timer1.Enabled = False
        Call TimeDelay(100)
        If SerialPort1.IsOpen = True Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
exit5107:
    End Sub

    Private Sub AG4C_harmonic_V3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim s1 As Integer
        s1 = 80
        autosend_time = CInt((s1 * 110) / com_baud)
        autosend_time = autosend_time * 200
        If autosend_time < 300 Then
            autosend_time = 300
        End If

        ' vb60 正常1500  
        ' vc 最小400 最好  500  最高960  
        autosend_time = 500
        ' Timer1's period and the waits in Button1_Click both use autosend_time, which ends at 500
        ' whatever the baud rate.
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = CStr(autosend_time)

        ' send_delay_time shrinks as the baud rate rises and is cut by 50 when above 100. At 9600
        ' it is CInt(880000/9600) = 92 and stays 92; at 4800 it is 183, cut to 133.
        send_delay_time = CInt((s1 * 11000) / com_baud)
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If
        If flay_g = 0 Then
            Me.Text = "JP23(V3.0)双路三相四线智能变送器"
            Me.TabPage_show.Text = "JP23第一回路"
            Me.GroupBox_A.Text = "A相"
            Me.GroupBox_B.Text = "B相"
            Me.GroupBox_C.Text = "C相"
        ElseIf flay_g = 1 Then

        End If

        ' Each maximum starts at the low end and each minimum at the high end, so the first sample
        ' replaces both, while sums and averages start at 0. Unsigned per-phase quantities start
        ' their maximum at 0 and signed ones at -&H7FFF.
        max_ia_value = &H0
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = 0

        max_ib_value = &H0
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = 0

        max_ic_value = &H0
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = &H0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = 0
        max_vb_value = &H0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = 0
        max_vc_value = &H0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -&H7FFF
        min_pa_value = &H7FFF
        avg_pa_value = 0
        all_pa_value = 0
        max_pb_value = -&H7FFF
        min_pb_value = &H7FFF
        avg_pb_value = 0
        all_pb_value = 0
        max_pc_value = -&H7FFF
        min_pc_value = &H7FFF
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -&H7FFF
        min_qa_value = &H7FFF
        avg_qa_value = 0
        all_qa_value = 0
        max_qb_value = -&H7FFF
        min_qb_value = &H7FFF
        avg_qb_value = 0
        all_qb_value = 0
        max_qc_value = -&H7FFF
        min_qc_value = &H7FFF
        avg_qc_value = 0
        all_qc_value = 0

        ' The bounds for the totals, the power factor and max_f_value and min_f_value are wider
        ' than the per-phase ±&H7FFF range.
        max_p_value = -327670
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -327670
        min_q_value = &H7FFF
        avg_q_value = 0
        all_q_value = 0
        max_s_value = &H0
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0
        max_pf_value = -&H2710
        min_pf_value = &H2710
        avg_pf_value = 0
        all_pf_value = 0
        max_f_value = &H0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        ' These reset the form-level calt_count, which the receive handler's local variable of the
        ' same name hides, and set calt_all_count to 11.
        calt_count = 0
        calt_all_count = 11

        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = CStr(0)
        TextBox_receive_count.Text = CStr(0)
        TextBox_error_count.Text = CStr(0)
        ' The receive panel starts in the same state that tab 4 gives it under the first caption:
        ' small, with flay_receive_arer at 0 and saving disabled.
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0 'display receive
        Button_save_receive.Enabled = False
        ' When flay_clat_static is True, Button1 is hidden, so the mode-1 exchange cannot be
        ' started from it.
        If flay_clat_static = True Then
            Me.Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        Me.TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)

        ' The port is closed before its settings change. Parity and StopBits take the stored
        ' numbers converted to their enum values.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = CInt(com_baud)
        SerialPort1.Parity = CInt(com_Parity)
        SerialPort1.DataBits = CInt(com_databit)
        SerialPort1.StopBits = CInt(com_stopbit)
        OpenPort(SerialPort1)

        ' Timer1 runs only if OpenPort left the port open, and receiving starts in mode 0.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        StartPosition = FormStartPosition.CenterScreen

    End Sub

End Class
