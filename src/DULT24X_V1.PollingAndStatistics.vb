' Drives a Modbus RTU serial link to a measuring device from a Windows form. Each Timer1 tick
' builds a read request chosen by flay_receive_static, appends CRC16 low byte first, and writes it
' to SerialPort1. The tick also counts sends and, when enabled, logs each frame as hex in
' RichTextBox_receive. Button handlers send one-off command frames built the same way, some after
' a confirmation or a PF_ALL range check. Shared form-level state ties them together:
' select_addr_value addresses every frame, and radio buttons set harm_reg and flay_display_static
' for the tick. Two routines reset the max/min/avg/sum statistics fields, and keypress filters
' restrict the numeric boxes.
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic.ControlChars
Imports System.IO.File
Imports System.Threading

Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick can blank the readouts, sends one poll frame, updates the counters and can append
    ''' the frame to the log. Any runtime error, such as writing to a closed SerialPort1, jumps to
    ''' LineError_Name and ends the tick silently. Counter updates after the failing statement are
    ''' then skipped.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim send_buf(5) As Byte
        ' With flay_display_static = 1, set by RadioButton_dt, every readout box is cleared on
        ' each tick before the new request goes out. With 0 the previous values stay on screen.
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
        End If
        ' The request frame is address, function 3, start register high/low, then register count
        ' high/low; this branch reads 0x1F registers from register 0. For flay_receive_static
        ' values other than 0, 2 and 3 nothing is written, yet the tick still counts a send below.
        If flay_receive_static = 0 Then
            send_buf(0) = select_addr_value
            send_buf(1) = &H3
            send_buf(2) = &H0
            send_buf(3) = &H0
            send_buf(4) = &H0
            send_buf(5) = &H1F
            ' CRC16 gets the six header bytes and their upper bound. The array then grows to eight
            ' bytes and the CRC is stored low byte first. For a CRC of 0x1234 (4660), byte 6 =
            ' 4660 Mod 256 = 0x34 and byte 7 = 4660 \ 256 = 0x12.
            CRC_CAL = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = CRC_CAL Mod 256
            send_buf(7) = CRC_CAL \ 256
            SerialPort1.Write(send_buf, 0, 8)
        ElseIf flay_receive_static = 2 Then
            send_buf(0) = select_addr_value
            send_buf(1) = &H3
            send_buf(2) = harm_reg \ 256
            send_buf(3) = harm_reg Mod 256
            send_buf(4) = &H0
            send_buf(5) = &H21
            CRC_CAL = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = CRC_CAL Mod 256
            send_buf(7) = CRC_CAL \ 256
            SerialPort1.Write(send_buf, 0, 8)
        ElseIf flay_receive_static = 3 Then
            send_buf(0) = select_addr_value
            send_buf(1) = &H3
            send_buf(2) = &H0
            send_buf(3) = &H29
            send_buf(4) = &H0
            send_buf(5) = &H22
            CRC_CAL = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = CRC_CAL Mod 256
            send_buf(7) = CRC_CAL \ 256
            SerialPort1.Write(send_buf, 0, 8)
        End If
        ' The error count shown is sends minus receives, taken before this tick's send is counted.
        ' While flay_receive_error holds 88 the display is left unchanged. The flag is then set to
        ' 55 for the new request.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        flay_receive_error = 55
        ' Logging needs both the tab at index 2 selected and the receive area opened through
        ' Button_display_receive, which sets flay_receive_arer to 55.
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then
            Dim lines As String = ""
            Dim one As Byte
            ' Each byte becomes two upper-case hex digits and a space, e.g. 01 03 00 00 00 1F plus
            ' the CRC bytes for address 1. The time is not zero-padded, so 9:05:03 prints as
            ' 9:5:3.
            For Each one In send_buf
                lines = lines + String.Format("{0:X2} ", one)
            Next
            RichTextBox_receive.Text = RichTextBox_receive.Text + "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & _
             ":" & Now.Second & " " & lines & vbCrLf
        End If
        Exit Sub
LineError_Name:
    End Sub

    ''' <summary>
    ''' Lets through digits, Backspace and '.', so a value such as 12.5 can be typed. Every other
    ''' key is swallowed by setting Handled.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = CChar(ChrW(Keys.Back))) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as the voltage range box, applied to the current range box.
    ''' </summary>
    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = CChar(ChrW(Keys.Back))) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The poll interval box accepts only digits and Backspace, since its value becomes an integer
    ''' millisecond interval for Timer1.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = CChar(ChrW(Keys.Back))) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Sends a single-register write (function 6) of value 0x1234 to register 0x00CE at the
    ''' selected address. Errors are dropped by the jump to LineError_Name.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &H6
        write_buf(2) = &H0 'param
        write_buf(3) = &HCE
        write_buf(4) = &H12
        write_buf(5) = &H34
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub
    ''' <summary>
    ''' Checking the box applies the typed interval to Timer1 and locks the box; accepted values run
    ''' from 20 to 10000 inclusive. Val returns 0 for non-numeric text, so an empty box, 15 or 20000
    ''' all fall back to 200 ms with a prompt. Unchecking unlocks the box and restores 200 ms.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim temp As Integer
        If CheckBox_sendtime.Checked = True Then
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
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If

    End Sub

    ''' <summary>
    ''' Sends the command 0xCE/0xC0 followed by three zero bytes, with the CRC appended as in
    ''' Timer1_Tick. No reply is awaited here.
    ''' </summary>
    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &HCE
        write_buf(2) = &HC0
        write_buf(3) = &H0
        write_buf(4) = &H0
        write_buf(5) = &H0
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    ''' <summary>
    ''' Same frame as Button_zero_Click except that byte 2 is 0xC1.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &HCE 'function
        write_buf(2) = &HC1 ' address1 地址2
        write_buf(3) = &H0
        write_buf(4) = &H0
        write_buf(5) = &H0
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub

    ''' <summary>
    ''' Same layout with byte 2 = 0xC2. Byte 5 carries burden, which holds 0 here because it is a
    ''' fresh local.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        Dim acdatavalue(3) As Double
        Dim burden As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &HCE 'function
        write_buf(2) = &HC2 ' address1 地址2
        write_buf(3) = &H0 '参数设置
        write_buf(4) = &H0 '校准次数
        write_buf(5) = burden
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub

    ''' <summary>
    ''' Calibration count box filter: digits and Backspace only.
    ''' </summary>
    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = CChar(ChrW(Keys.Back))) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' When checked, sets calt_all_count from the box: 10 to 30000 inclusive, otherwise 10 with a
    ''' prompt. When unchecked, it goes back to 100. Either way the statistics restart below.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim temp As Integer
        If CheckBox_en_calt_count.Checked = True Then
            temp = Val(TextBox_calt_count.Text)
            If temp > 9 And temp < 30001 Then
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
        ' Sums, averages and calt_count go to 0. Each maximum starts at 0 or a negative bound and
        ' each minimum at a positive bound, so any reading inside those bounds lies above the
        ' starting maximum and below the starting minimum.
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
        ' The totals p, q and s use bounds of 327670, ten times the per-phase 32767, and the
        ' frequency minimum starts at 500000.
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
    ''' Resets the same statistics fields as CheckBox_en_calt_count_CheckedChanged without touching
    ''' calt_all_count. Its power factor extremes start at ±20000 rather than ±10000.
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
    ''' Stops polling, waits 100 ms and pumps pending messages so queued events run before the
    ''' counters are zeroed. It then restarts Timer1 with its current interval.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Thread.Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the log as plain text without RTF formatting. Cancel or an empty file name writes
    ''' nothing.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim openfiledialog1 As New SaveFileDialog
        openfiledialog1.DefaultExt = "*.txt"
        openfiledialog1.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If (openfiledialog1.ShowDialog = System.Windows.Forms.DialogResult.OK) And (openfiledialog1.FileName.Length > 0) Then
            RichTextBox_receive.SaveFile(openfiledialog1.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles on the button caption itself, so both caption strings must match across the two
    ''' branches. Opening sets flay_receive_arer = 55, enlarges the form and zeroes the counters and
    ''' the log. Closing clears the flag, shrinks the form and disables saving.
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
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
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
    ''' Sends the 0x5A/0xCB command only while PF_ALL is strictly between 4900 and 5100. For
    ''' example, 5000 is sent, but 4900 or 5100 only shows the prompt asking for 60° or 0.5L.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            write_buf(0) = select_addr_value
            write_buf(1) = &H5A
            write_buf(2) = &HCB
            write_buf(3) = &H0
            write_buf(4) = &H0
            write_buf(5) = &H0
            CRC_CAL = CRC16(write_buf, UBound(write_buf))
            ReDim Preserve write_buf(7)
            write_buf(6) = CRC_CAL Mod 256
            write_buf(7) = CRC_CAL \ 256
            SerialPort1.Write(write_buf, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
        End If
        Exit Sub
LineError_Name:
    End Sub
    ''' <summary>
    ''' Set by the error handler in send_init_progarm and cleared by Button_init_Click before its
    ''' send loop. This lets the caller see whether any of its writes raised an error.
    ''' </summary>
    Private init_write_failed As Boolean
    ''' <summary>
    ''' Sends 0xCE/0xD4 followed by three zero bytes. Unlike the other senders, a failure is
    ''' recorded in init_write_failed instead of only being dropped.
    ''' </summary>
    Public Sub send_init_progarm()
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &HCE
        write_buf(2) = &HD4
        write_buf(3) = &H0
        write_buf(4) = &H0
        write_buf(5) = &H0
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
        init_write_failed = True
    End Sub
    ''' <summary>
    ''' After a Yes, sends the init command five times, 100 ms apart: q_temp counts from 1 to 5 and
    ''' the loop stops once it passes 4. DoEvents keeps the form responsive between sends. q_temp
    ''' first holds the MsgBox result, which fits in a Byte.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo LineError_Name
        Dim q_temp As Byte
        Dim write_buf(5) As Byte
        q_temp = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If q_temp = vbYes Then
            q_temp = 0
            init_write_failed = False
            Do
                send_init_progarm()
                Thread.Sleep(100)
                Application.DoEvents()
                q_temp = q_temp + 1
            Loop Until q_temp > 4
            ' One failed write among the five is enough to stop here.
            If init_write_failed Then Exit Sub
            ' After the last send, if no write failed, the device list on frmmain is cleared and this form closes.
            Thread.Sleep(300)
            frmmain.ListView1.Clear()
            Me.Close()
        End If


        Exit Sub
LineError_Name:
    End Sub

    ''' <summary>
    ''' After confirmation, zeroes data with a write-multiple (function 0x10): start register
    ''' 0x0037, 8 registers, and byte count 0x10 = 16. The 16 zero data bytes sit at indices 7 to 22
    ''' and the CRC at 23 and 24, giving the 25 bytes written.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo LineError_Name
        Dim temp As Integer
        Dim CRC_CAL As Integer
        Dim write_buf(22) As Byte
        temp = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If temp = vbYes Then
            write_buf(0) = select_addr_value
            write_buf(1) = &H10
            write_buf(2) = &H0
            write_buf(3) = &H37
            write_buf(4) = &H0
            write_buf(5) = &H8
            write_buf(6) = &H10
            write_buf(7) = &H0
            write_buf(8) = &H0
            write_buf(9) = &H0
            write_buf(10) = &H0
            write_buf(11) = &H0
            write_buf(12) = &H0
            write_buf(13) = &H0
            write_buf(14) = &H0
            write_buf(15) = &H0
            write_buf(16) = &H0
            write_buf(17) = &H0
            write_buf(18) = &H0
            write_buf(19) = &H0
            write_buf(20) = &H0
            write_buf(21) = &H0
            write_buf(22) = &H0
            CRC_CAL = CRC16(write_buf, UBound(write_buf))
            ReDim Preserve write_buf(24)
            write_buf(23) = CRC_CAL Mod 256
            write_buf(24) = CRC_CAL \ 256
            SerialPort1.Write(write_buf, 0, 25)
        End If
        Exit Sub
LineError_Name:
    End Sub
    ''' <summary>
    ''' Sends 0x5A/0xC8 with 0x18 in each of the last three bytes, without asking for confirmation.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &H5A
        write_buf(2) = &HC8
        write_buf(3) = &H18
        write_buf(4) = &H18
        write_buf(5) = &H18
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub
    ''' <summary>
    ''' Differs from Button_gain0_Click only in byte 5, which is 1 here and 0 there.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &H5A
        write_buf(2) = &HCD
        write_buf(3) = &H0
        write_buf(4) = &H0
        write_buf(5) = &H1
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(5) As Byte
        write_buf(0) = select_addr_value
        write_buf(1) = &H5A
        write_buf(2) = &HCD
        write_buf(3) = &H0
        write_buf(4) = &H0
        write_buf(5) = &H0
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(7)
        write_buf(6) = CRC_CAL Mod 256
        write_buf(7) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 8)
        Exit Sub
LineError_Name:
    End Sub

    ''' <summary>
    ''' Moving the caret to the end and scrolling keeps the newest line in view whenever the text
    ''' changes, such as after each log line Timer1_Tick appends.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' These six handlers set harm_reg, the start register that Timer1_Tick reads when
    ''' flay_receive_static = 2, in steps of 0x40: va 0x100, vb 0x140, vc 0x180, ia 0x200, ib 0x240,
    ''' ic 0x280. None of them tests Checked, so each also runs when its button is cleared.
    ''' </summary>
    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        harm_reg = &H140
    End Sub
    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        harm_reg = &H100
    End Sub
    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        harm_reg = &H180
    End Sub
    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        harm_reg = &H200
    End Sub
    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        harm_reg = &H240
    End Sub
    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        harm_reg = &H280
    End Sub


    ''' <summary>
    ''' A value of 0 keeps the readouts between ticks, while 1 makes Timer1_Tick blank them on every
    ''' tick.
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


    Private Sub Button_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo LineError_Name
        Dim CRC_CAL As Integer
        Dim write_buf(10) As Byte
        Dim tempv As Integer
        Dim tempi As Integer
        If Mid(select_produce_name, 2, 1) = "U" Then
            ' Val parses the text and the assignment to Integer rounds half to even, so 12.5
            ' becomes 12.
            tempv = Val(TextBox_vrange.Text)
            tempi = Val(TextBox_vrange.Text)
        ElseIf Mid(select_produce_name, 2, 1) = "I" Then
            tempv = Val(TextBox_irange.Text)
            tempi = Val(TextBox_irange.Text)
        ElseIf Mid(select_produce_name, 2, 1) = "P" Then
            tempv = Val(TextBox_vrange.Text)
            tempi = Val(TextBox_irange.Text)
        ElseIf Mid(select_produce_name, 2, 1) = "H" Then
            tempv = Val(TextBox_vrange.Text)
            tempi = Val(TextBox_irange.Text)
        End If
        write_buf(0) = select_addr_value
        write_buf(1) = &H10
        write_buf(2) = &H0
        write_buf(3) = &H53
        write_buf(4) = &H0
        write_buf(5) = &H2
        write_buf(6) = &H4
        ' A value of 300 gives 0x01 then 0x2C. Values above 65535 make tempv \ 256 too large for a
        ' Byte, so the overflow jumps to LineError_Name and no frame is sent.
        write_buf(7) = tempv \ 256
        write_buf(8) = tempv Mod 256
        write_buf(9) = tempi \ 256
        write_buf(10) = tempi Mod 256
        CRC_CAL = CRC16(write_buf, UBound(write_buf))
        ReDim Preserve write_buf(12)
        write_buf(11) = CRC_CAL Mod 256
        write_buf(12) = CRC_CAL \ 256
        SerialPort1.Write(write_buf, 0, 13)
        Exit Sub
LineError_Name:
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_PC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vi13.TextChanged

    End Sub

    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_vi24.Click

    End Sub

    Private Sub RadioButton_PB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
