' Polls a device over SerialPort1 on each Timer1 tick and sends one-off command frames from
' buttons. Each frame is built as a byte array, passed through CRC16, grown by two bytes for the
' CRC (low byte first) and written in one call. Form-level flags steer the tick:
' flay_receive_static picks which read request it sends, flay_display_static blanks the reading
' boxes, and flay_receive_arer, set by the receive-area toggle, turns on the hex log of sent
' frames. The tick shares the send and receive counters with the buttons that reset them and shows
' their difference as the error count. Other handlers validate typed numbers, reset the running
' max/min/avg/sum statistics and store a harm_reg base value.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Partial Public Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per Timer1 interval, 200 ms unless CheckBox_sendtime sets 20 to 10000 ms, and
    ''' sends at most one read request per tick; no reply is read here.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Any runtime error, such as a write to a closed SerialPort1, jumps to Err_, which ends
        ' the tick silently; the counters below are then not advanced for that tick.
        On Error GoTo Err_ 'get error

        Dim index As Integer

        Dim test_data_arr(5) As Byte

        ' When flay_display_static is 1 (RadioButton_dt), every reading box is blanked on every
        ' tick, before the new request goes out.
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



        ' Each branch builds a six-byte Modbus RTU read request (function 3): address, function, a
        ' big-endian start field and a big-endian count field; here start is 0 and count is 31. A
        ' flay_receive_static value other than 0, 2 or 3 sends nothing but still counts a send.
        If flay_receive_static = 0 Then

            test_data_arr(0) = CType(select_addr_value, Byte)
            test_data_arr(1) = 3
            test_data_arr(2) = 0
            test_data_arr(3) = 0
            test_data_arr(4) = 0
            test_data_arr(5) = 31

            ' CRC16 gets the array and its upper bound (5) as a Byte; its result is split into the
            ' two bytes appended after the payload.
            index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

            ' ReDim Preserve grows the array to eight bytes and keeps the six already filled,
            ' leaving room for the CRC.
            ReDim Preserve test_data_arr(7)

            ' Low byte first: a CRC of 4660 (0x1234) gives byte 6 = 52 (0x34) and byte 7 = 18
            ' (0x12).
            test_data_arr(6) = index Mod 256

            test_data_arr(7) = index \ 256

            SerialPort1.Write(test_data_arr, 0, 8)

        ElseIf flay_receive_static = 2 Then

            test_data_arr(0) = CType(select_addr_value, Byte)
            test_data_arr(1) = 3
            ' The start field is flay_v_i * 2 split big-endian; for flay_v_i = 200 it is 400,
            ' giving byte 2 = 1 and byte 3 = 144. If flay_v_i * 2 reaches 65536, the high part
            ' exceeds 255, CType throws and the tick exits through Err_.
            test_data_arr(2) = CType(flay_v_i * 2 \ 256, Byte)
            test_data_arr(3) = CType(flay_v_i * 2 Mod 256, Byte)
            test_data_arr(4) = 0
            test_data_arr(5) = 33

            index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

            ReDim Preserve test_data_arr(7)

            test_data_arr(6) = index Mod 256

            test_data_arr(7) = index \ 256

            SerialPort1.Write(test_data_arr, 0, 8)

        ElseIf flay_receive_static = 3 Then

            test_data_arr(0) = CType(select_addr_value, Byte)
            test_data_arr(1) = 3
            test_data_arr(2) = 0
            ' Fixed start 41 with count 34.
            test_data_arr(3) = 41
            test_data_arr(4) = 0
            test_data_arr(5) = 34

            index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

            ReDim Preserve test_data_arr(7)

            test_data_arr(6) = index Mod 256

            test_data_arr(7) = index \ 256

            SerialPort1.Write(test_data_arr, 0, 8)

        End If

        ' The error count is sends minus receives, taken before this tick's send is counted; 10
        ' sent and 9 received shows 1. A flay_receive_error of 88 skips this refresh, and the flag
        ' is set back to 55 just below, so the skip covers one tick.
        If flay_receive_error <> 88 Then

            TextBox_error_count.Text = CStr(send_data_count - receive_data_count)

        End If


        send_data_count = send_data_count + 1

        TextBox_send_count.Text = CStr(send_data_count)

        flay_receive_error = 55

        ' The sent frame is logged only while the third tab (index 2) is selected and the receive
        ' area is open (flay_receive_arer = 55, set by Button_display_receive_Click).
        If ((TabControl1.SelectedIndex = 2) And (flay_receive_arer = 55)) Then

            Dim tempstr1 As String

            Dim tempbyt As Byte

            tempstr1 = ""

            For Each tempbyt In test_data_arr

                ' Each byte becomes two upper-case hex digits and a space, so 31 becomes "1F ".
                tempstr1 = tempstr1 + String.Format("{0:X2} ", tempbyt)

            Next

            With RichTextBox_receive()

                ' Appending to .Text raises RichTextBox_receive_TextChanged, which scrolls to the
                ' end. The time fields are not zero-padded, so 9:05:03 prints as 9:5:3.
                .Text = .Text & "发送:第" & CStr(send_data_count) & " 次  " & CStr(Now.Hour) & ":" & CStr(Now.Minute) & ":" & CStr(Now.Second) & " " & tempstr1 & vbCrLf

            End With

        End If
        ' Exit Sub keeps normal flow out of the empty error label.
        Exit Sub

Err_:


    End Sub

    ''' <summary>
    ''' Accepts digits, backspace and the dot only; setting Handled drops every other key. Several
    ''' dots can still be typed, and Val in Button_range_Click stops at the second one, so "1.2.3"
    ''' reads as 1.2.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter for TextBox_irange, which Button_range_Click reads.
    ''' </summary>
    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only digits and backspace, because the value becomes a whole number of milliseconds for
    ''' Timer1.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends one fixed frame with function 0x06 (Modbus write single register): field 206 and value
    ''' 18 * 256 + 52 = 4660, plus the CRC. Errors jump to Err_, and the label sits just before Exit
    ''' Sub, so normal flow ends there too.
    ''' </summary>
    Public Sub send_mima_progarm()


        On Error GoTo Err_

        Dim index As Integer

        Dim test_data_arr(5) As Byte

        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = &H6
        test_data_arr(2) = 0
        test_data_arr(3) = 206
        test_data_arr(4) = 18
        test_data_arr(5) = 52

        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256

        SerialPort1.Write(test_data_arr, 0, 8)

Err_:
        Exit Sub
    End Sub


    ''' <summary>
    ''' Checking the box applies the typed interval and locks the box; unchecking unlocks it and
    ''' restores 200 ms.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged

        Dim temp_time As Integer

        If CheckBox_sendtime.Checked = True Then

            ' Val turns empty or non-numeric text into 0, which falls outside the range and
            ' restores 200. A number beyond Integer range makes CInt throw, and this handler has
            ' no On Error.
            temp_time = CInt(Val(TextBox_sendtime.Text))

            ' The accepted range is 20 to 10000 inclusive: 20 passes, while 19 and 10001 fall back
            ' to 200.
            If (temp_time > 19 And temp_time < 10001) Then

                Timer1.Interval = temp_time

            Else

                Timer1.Interval = 200

                TextBox_sendtime.Text = CStr(200)

                ' The two style flags add to 6, which is the Retry/Cancel button set; the button
                ' pressed is not used.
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
    ''' Sends function byte 206 with 192 in byte 2 and zeros after it. Button_max_Click and
    ''' Button_hand_cal_Click build the same frame except for byte 2 (193 and 194).
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click

        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte


        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 206
        test_data_arr(2) = 192

        test_data_arr(3) = 0
        test_data_arr(4) = 0
        test_data_arr(5) = 0


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256


        SerialPort1.Write(test_data_arr, 0, 8)

Err_:
    End Sub

    ''' <summary>
    ''' Clears TextBoxRecieve only; the sent-frame log in RichTextBox_receive is cleared by
    ''' Button_receive_box_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        TextBoxRecieve.Text = ""

    End Sub

    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click

        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte


        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 206
        test_data_arr(2) = 193

        test_data_arr(3) = 0
        test_data_arr(4) = 0
        test_data_arr(5) = 0


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256


        SerialPort1.Write(test_data_arr, 0, 8)


Err_:
    End Sub

    ''' <summary>
    ''' cal_data is declared without a value, so byte 5 is 0 on every click.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click

        Dim cal_data As Byte

        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte

        Dim input_date(3) As Double

        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 206
        test_data_arr(2) = 194

        test_data_arr(3) = 0

        test_data_arr(4) = 0

        test_data_arr(5) = cal_data


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256


        SerialPort1.Write(test_data_arr, 0, 8)

Err_:
    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter for the sample-count box; it has no Handles clause here.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets calt_all_count to the typed value when checked, if it is 10 to 30000 (otherwise 10,
    ''' with a prompt), or to 100 when unchecked; the statistics restart either way.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim temp_time As Integer

        If CheckBox_en_calt_count.Checked = True Then

            temp_time = CInt(Val(TextBox_calt_count.Text))


            If (temp_time > 9 And temp_time < 30001) Then

                calt_all_count = temp_time

            Else


                calt_all_count = 10

                TextBox_calt_count.Text = CStr(10)

                MsgBox("请输入10到30000之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")

            End If

            TextBox_calt_count.Enabled = False

        Else

            TextBox_calt_count.Enabled = True

            calt_all_count = 100

            TextBox_calt_count.Text = CStr(100)


        End If


        ' Each max/min/avg/sum family is reset. Min starts at a large positive bound, and max
        ' starts at 0 or, for the pa to qc, p, q and pf families, at a negative bound so negative
        ' values have room. calt_count restarts at 0.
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

    ''' <summary>
    ''' Same reset as the end of CheckBox_en_calt_count_CheckedChanged, but calt_all_count is left
    ''' alone and the pf bounds are ±20000 rather than ±10000.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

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

        max_pf_value = -20000
        min_pf_value = 20000
        avg_pf_value = 0
        all_pf_value = 0

        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        calt_count = 0

    End Sub

    ''' <summary>
    ''' Polling stops first, and the 100 ms pause plus DoEvents let pending UI messages run before
    ''' the counters are zeroed; re-enabling Timer1 restarts its interval.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()

        send_data_count = 0
        receive_data_count = 0


        TextBox_send_count.Text = CStr(0)
        TextBox_receive_count.Text = CStr(0)
        TextBox_error_count.Text = CStr(0)

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes the sent-frame log as plain text to the chosen file; Cancel or an empty file name
    ''' skips the save.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click

        Dim log As SaveFileDialog = New SaveFileDialog()

        log.DefaultExt = "*.txt"

        log.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"

        If log.ShowDialog() = System.Windows.Forms.DialogResult.OK And log.FileName.Length > 0 Then

            RichTextBox_receive.SaveFile(log.FileName, RichTextBoxStreamType.PlainText)

        End If

    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click

        RichTextBox_receive.Text = ""

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The current caption decides the direction, so both captions must match these literals
    ''' exactly or a click does nothing. Opening sets flay_receive_arer to 55, enlarges the form and
    ''' restarts the counts; closing clears the flag, shrinks the form and disables saving.
    ''' </summary>
    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click

        If Button_display_receive.Text = "显示接收区" Then

            Button_display_receive.Text = "关闭接收区"

            flay_receive_arer = 55

            Me.Width = 543

            TabControl1.Height = 274
            Me.Height = 308

            send_data_count = 0
            receive_data_count = 0

            RichTextBox_receive.Text = ""

            TextBox_send_count.Text = CStr(0)

            TextBox_receive_count.Text = CStr(0)

            TextBox_error_count.Text = CStr(0)

            Button_save_receive.Enabled = True

        ElseIf Button_display_receive.Text = "关闭接收区" Then

            Button_display_receive.Text = "显示接收区"

            flay_receive_arer = 0

            Me.Width = 543

            TabControl1.Height = 114

            Me.Height = 137

            Button_save_receive.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Sends the 90/203 frame only when PF_ALL lies strictly between 4900 and 5100: 5000 sends,
    ''' while 4900 and 5100 show the prompt instead.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click

        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte

        If PF_ALL > 4900 And PF_ALL < 5100 Then


            test_data_arr(0) = CType(select_addr_value, Byte)
            test_data_arr(1) = 90
            test_data_arr(2) = 203

            test_data_arr(3) = 0
            test_data_arr(4) = 0
            test_data_arr(5) = 0


            index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

            ReDim Preserve test_data_arr(7)

            test_data_arr(6) = index Mod 256

            test_data_arr(7) = index \ 256

            SerialPort1.Write(test_data_arr, 0, 8)

        Else

            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")

        End If

Err_:
    End Sub

    ''' <summary>
    ''' Unlike the other senders, this one passes errors on. Err_ is also reached on normal flow,
    ''' where Err.Number is 0; on failure, Err.Raise rethrows to the caller, such as
    ''' Button_init_Click.
    ''' </summary>
    Public Sub send_init_progarm()

        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte

        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 206
        test_data_arr(2) = 212

        test_data_arr(3) = 0
        test_data_arr(4) = 0
        test_data_arr(5) = 0


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256

        SerialPort1.Write(test_data_arr, 0, 8)

Err_:
        If Err.Number <> 0 Then Err.Raise(Err.Number, Err.Source, Err.Description)
    End Sub

    ''' <summary>
    ''' After a Yes, sends the initialization frame five times 100 ms apart, waits 300 ms, clears
    ''' frmmain.ListView1 and closes this form.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo Err_
        Dim select_1 As Byte
        Dim test_data_arr(5) As Byte


        ' MsgBox returns a MsgBoxResult, converted to Byte so it can be compared with vbYes (6);
        ' select_1 is then reused as the loop counter.
        select_1 = CType(MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示"), Byte)

        If select_1 = vbYes Then

            ' Sends five times, for 0 to 4. An error raised by send_init_progarm jumps to Err_,
            ' skips the remaining sends and shows its description.
            For select_1 = 0 To 4

                send_init_progarm()

                ' Thread.Sleep blocks the UI thread; DoEvents afterwards lets queued messages run
                ' between sends.
                System.Threading.Thread.Sleep(100)

                Application.DoEvents()

            Next



            System.Threading.Thread.Sleep(300)


            frmmain.ListView1.Clear()

            Me.Close()

        End If

Err_:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OKOnly, "提示")
    End Sub

    ''' <summary>
    ''' After confirmation, sends a function 0x10 (write multiple registers) frame: start 55, count
    ''' 8, byte count 16, then 16 zero bytes, making 23 bytes before the CRC.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo Err_

        Dim index As Integer

        Dim button_switch As Integer
        Dim control_data_arr(22) As Byte

        button_switch = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")

        If button_switch = vbYes Then

            control_data_arr(0) = CType(select_addr_value, Byte)
            control_data_arr(1) = &H10
            control_data_arr(2) = 0
            control_data_arr(3) = 55
            control_data_arr(4) = 0
            control_data_arr(5) = 8
            control_data_arr(6) = 16
            control_data_arr(7) = 0
            control_data_arr(8) = 0
            control_data_arr(9) = 0
            control_data_arr(10) = 0
            control_data_arr(11) = 0
            control_data_arr(12) = 0
            control_data_arr(13) = 0
            control_data_arr(14) = 0
            control_data_arr(15) = 0
            control_data_arr(16) = 0
            control_data_arr(17) = 0
            control_data_arr(18) = 0
            control_data_arr(19) = 0
            control_data_arr(20) = 0
            control_data_arr(21) = 0
            control_data_arr(22) = 0


            index = CRC16(control_data_arr, CType(UBound(control_data_arr), Byte))

            ' Grows the array to 25 bytes so the two CRC bytes fit at indexes 23 and 24.
            ReDim Preserve control_data_arr(24)

            control_data_arr(23) = index Mod 256

            control_data_arr(24) = index \ 256

            SerialPort1.Write(control_data_arr, 0, 25)

        End If

Err_:
    End Sub

    ''' <summary>
    ''' Sends 90/200 with 24 in each of bytes 3 to 5.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte

        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 90
        test_data_arr(2) = 200

        test_data_arr(3) = 24
        test_data_arr(4) = 24
        test_data_arr(5) = 24


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256

        SerialPort1.Write(test_data_arr, 0, 8)

Err_:
    End Sub

    ''' <summary>
    ''' Button_gain5_Click and Button_gain0_Click send the same 90/205 frame and differ only in byte
    ''' 5: 1 here, 0 there.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte

        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 90
        test_data_arr(2) = 205

        test_data_arr(3) = 0
        test_data_arr(4) = 0
        test_data_arr(5) = 1


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256

        SerialPort1.Write(test_data_arr, 0, 8)
Err_:
    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(5) As Byte

        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 90
        test_data_arr(2) = 205

        test_data_arr(3) = 0
        test_data_arr(4) = 0
        test_data_arr(5) = 0


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(7)

        test_data_arr(6) = index Mod 256

        test_data_arr(7) = index \ 256

        SerialPort1.Write(test_data_arr, 0, 8)

Err_:
    End Sub

    ''' <summary>
    ''' Moving the caret to the end and scrolling keeps the newest appended log line in view after
    ''' each change.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length

        RichTextBox_receive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Each harmonic radio button stores a base value in harm_reg, spaced 0x40 apart from 0x100 to
    ''' 0x280. The handler does not test Checked, so it also runs when the button is unchecked.
    ''' </summary>
    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        harm_reg = &H140

    End Sub

    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        harm_reg = &H100

    End Sub

    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        harm_reg = &H180

    End Sub

    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        harm_reg = &H200

    End Sub

    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        harm_reg = &H240

    End Sub

    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        harm_reg = &H280

    End Sub

    ''' <summary>
    ''' A flay_display_static of 0 leaves the reading boxes alone, while 1 makes Timer1_Tick blank
    ''' them on each tick. These handlers do not test Checked, so they run on both check and
    ''' uncheck.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged

        flay_display_static = 0

    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        flay_display_static = 0

    End Sub

    Private Sub RadioButton_dt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_dt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_jt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_VA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Writes two values with function 16 in a 13-byte frame: start 83, count 2, byte count 4, then
    ''' the voltage and current ranges, each big-endian.
    ''' </summary>
    Private Sub Button_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range.Click
        On Error GoTo Err_

        Dim index As Integer
        Dim test_data_arr(10) As Byte
        Dim temp_range_v, temp_range_i As Integer


        ' CInt rounds Val's result to the nearest whole number, with ties going to the even
        ' neighbour, so 230.5 becomes 230 and 231.5 becomes 232.
        temp_range_v = CInt(Val(TextBox_vrange.Text))

        temp_range_i = CInt(Val(TextBox_irange.Text))


        test_data_arr(0) = CType(select_addr_value, Byte)
        test_data_arr(1) = 16
        test_data_arr(2) = 0
        test_data_arr(3) = 83
        test_data_arr(4) = 0
        test_data_arr(5) = 2
        test_data_arr(6) = 4
        ' A value of 380 splits into 1 and 124. A value of 65536 or more gives a high byte over
        ' 255, the Byte assignment throws, and Err_ shows the message without sending.
        test_data_arr(7) = temp_range_v \ 256
        test_data_arr(8) = temp_range_v Mod 256
        test_data_arr(9) = temp_range_i \ 256
        test_data_arr(10) = temp_range_i Mod 256


        index = CRC16(test_data_arr, CType(UBound(test_data_arr), Byte))

        ReDim Preserve test_data_arr(12)

        test_data_arr(11) = index Mod 256

        test_data_arr(12) = index \ 256

        SerialPort1.Write(test_data_arr, 0, 13)


Err_:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OKOnly, "提示")
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Bound to TextBox_vi13's TextChanged with an empty body, so changes to that box trigger
    ''' nothing here.
    ''' </summary>
    Private Sub TextBox_PC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vi13.TextChanged

    End Sub

    ''' <summary>
    ''' Bound to Label_vi24's Click with an empty body.
    ''' </summary>
    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_vi24.Click

    End Sub

    Private Sub RadioButton_PB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
