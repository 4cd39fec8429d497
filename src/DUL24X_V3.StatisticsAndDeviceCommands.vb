' Provides the form's handlers for resetting measurement statistics, managing the receive pane and
' traffic counters, and sending fixed command frames to the device over SerialPort1. Every frame
' starts with select_addr_value, carries a few command or value bytes, and gets the result of
' CRC16 appended low byte first before one SerialPort1.Write call. The statistics handlers share
' the form's max/min/avg/all fields, the per-channel arrays and calt_count/calt_all_count, which
' they put back to starting values. Each sender handles errors with On Error GoTo fenveza. Some
' stop silently, some show the error text in a message box, and send_init_progarm raises the error
' again so its caller reports it.
Imports System.DateTime
Imports System.Threading
Imports System.IO.Ports

Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the running statistics of the ia–ic, va–vc, pa–pc, qa–qc, p, q, s, pf and f groups
    ''' and calt_count. For each group, max starts at the low end and min at the high end, so a
    ''' first reading compared against them would replace both. The ia–ic, va–vc, s and f groups
    ''' start max at 0 rather than a negative value. The p, q and s groups use ±327670 and pf uses
    ''' ±20000, in place of the ±32767 used elsewhere.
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
    ''' Timer1 is stopped first, then the thread sleeps 100 ms and pending window messages are
    ''' processed, so no Timer1 tick runs while the counters and their text boxes are zeroed. The
    ''' timer is re-enabled only after all five values are reset.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Thread.Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        ' Assigning the number 0 to Text relies on implicit conversion, so the box shows "0".
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub


    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim LogFile As New SaveFileDialog
        LogFile.DefaultExt = "*.txt"
        LogFile.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        ' And evaluates both sides. After a cancel, FileName is normally empty, so the length test
        ' also blocks the save.
        If LogFile.ShowDialog = Windows.Forms.DialogResult.OK And LogFile.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(LogFile.FileName, RichTextBoxStreamType.PlainText)     '将RichTextBox控件中的文本保存到文件中
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button's own caption is the toggle state. Only the two exact captions below do anything,
    ''' and each branch swaps the caption to the other one. Showing the pane enlarges the tab
    ''' control and form, clears the receive text and all three counters, and enables saving. Hiding
    ''' it shrinks both sizes and disables saving.
    ''' </summary>
    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            flay_receive_arer = 55
            Me.Width = 543 + 0
            TabControl1.Height = 274
            Me.Height = 308 + 0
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
            Me.Width = 543 + 0
            TabControl1.Height = 114
            Me.Height = 137 + 0
            Button_save_receive.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Sends the phase command only when PF_ALL is strictly between 4900 and 5100. For example,
    ''' 5000 sends the frame, while 4900 or 5100 shows the warning instead. Any error, such as
    ''' writing to a closed port, jumps to fenveza and is dropped without a message.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        On Error GoTo fenveza
        Dim i As Integer
        Dim dat(5) As Byte

        If PF_ALL > 4900 And PF_ALL < 5100 Then
            dat(0) = select_addr_value
            dat(1) = &H5A
            dat(2) = &HCB
            dat(3) = &H0
            dat(4) = &H0
            dat(5) = &H0

            ' CRC16 gets the frame and its last index (5). The 16-bit result is split low byte
            ' first. For example, a result of &H1234 gives dat(6) = &H34 and dat(7) = &H12. ReDim
            ' Preserve grows the array to 8 bytes while keeping bytes 0–5.
            i = CRC16(dat, UBound(dat))
            ReDim Preserve dat(7)
            dat(6) = i Mod 256
            dat(7) = i \ 256
            SerialPort1.Write(dat, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
        End If

fenveza:
    End Sub

    ''' <summary>
    ''' Builds and writes the fixed 8-byte init frame. An error is not shown here. It is raised
    ''' again with its number, source and description, so the caller's own handler reports it.
    ''' </summary>
    Public Sub send_init_progarm()
        On Error GoTo fenveza
        Dim i As Integer
        Dim dat(5) As Byte

        dat(0) = select_addr_value
        dat(1) = &HCE
        dat(2) = &HD4
        dat(3) = &H0
        dat(4) = &H0
        dat(5) = &H0
        i = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = i Mod 256
        dat(7) = i \ 256
        SerialPort1.Write(dat, 0, 8)
fenveza:
        If Err.Number <> 0 Then Err.Raise(Err.Number, Err.Source, Err.Description)
    End Sub


    ''' <summary>
    ''' Runs only after the user answers Yes. The init frame is sent five times, 100 ms apart, with
    ''' DoEvents keeping the UI responsive. After a further 300 ms, frmmain's list view is cleared
    ''' and this form closes. If any send fails, the error raised by send_init_progarm lands here,
    ''' the remaining sends and the close are skipped, and the description is shown.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo fenveza
        Dim m As Byte
        Dim i As Byte
        Dim dat(5) As Byte
        m = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If m = vbYes Then
            For i = 0 To 4
                send_init_progarm()
                Thread.Sleep(100)
                Application.DoEvents()
            Next
            Thread.Sleep(300)
            frmmain.ListView1.Clear()

            Me.Close()

        End If
fenveza:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OKOnly, "提示")
    End Sub

    ''' <summary>
    ''' After a Yes confirmation, writes 16 zero data bytes. The 23-byte body is laid out like a
    ''' Modbus write-multiple-registers request: function &amp;H10, start &amp;H0037, count 8 and
    ''' byte count 16. With the two CRC bytes, the frame is 25 bytes long.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo fenveza
        Dim i As Integer, m As Integer
        Dim crc As Integer
        Dim dat(22) As Byte

        m = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If m = vbYes Then
            dat(0) = select_addr_value
            dat(1) = &H10
            dat(2) = &H0
            dat(3) = &H37
            dat(4) = &H0
            dat(5) = &H8
            dat(6) = &H10
            dat(7) = &H0
            dat(8) = &H0
            dat(9) = &H0
            dat(10) = &H0
            dat(11) = &H0
            dat(12) = &H0
            dat(13) = &H0
            dat(14) = &H0
            dat(15) = &H0
            dat(16) = &H0
            dat(17) = &H0
            dat(18) = &H0
            dat(19) = &H0
            dat(20) = &H0
            dat(21) = &H0
            dat(22) = &H0
            ' The CRC is computed over indices 0–22, and the array then grows to 25 bytes for the
            ' low and high CRC bytes.
            crc = CRC16(dat, UBound(dat))
            ReDim Preserve dat(24)
            dat(23) = crc Mod 256
            dat(24) = crc \ 256
            SerialPort1.Write(dat, 0, 25)
        End If

fenveza:
    End Sub

    ''' <summary>
    ''' Sends a fixed 8-byte frame whose three value bytes are all &amp;H18. Errors are dropped
    ''' silently.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo fenveza
        Dim i As Integer
        Dim crc As Integer
        Dim dat(5) As Byte

        dat(0) = select_addr_value
        dat(1) = &H5A
        dat(2) = &HC8
        dat(3) = &H18
        dat(4) = &H18
        dat(5) = &H18
        crc = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = crc Mod 256
        dat(7) = crc \ 256
        SerialPort1.Write(dat, 0, 8)
fenveza:
    End Sub

    ''' <summary>
    ''' Same &amp;H5A &amp;HCD frame as Button_gain0_Click, except that the last data byte is 1
    ''' instead of 0.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo fenveza
        Dim crc As Integer
        Dim dat(5) As Byte

        dat(0) = select_addr_value
        dat(1) = &H5A
        dat(2) = &HCD
        dat(3) = &H0
        dat(4) = &H0
        dat(5) = &H1
        crc = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = crc Mod 256
        dat(7) = crc \ 256
        SerialPort1.Write(dat, 0, 8)
fenveza:
    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo fenveza
        Dim crc As Integer
        Dim dat(5) As Byte

        dat(0) = select_addr_value
        dat(1) = &H5A
        dat(2) = &HCD
        dat(3) = &H0
        dat(4) = &H0
        dat(5) = &H0
        crc = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = crc Mod 256
        dat(7) = crc \ 256
        SerialPort1.Write(dat, 0, 8)
fenveza:
    End Sub


    ''' <summary>
    ''' Moves the caret to the end of the text and scrolls to it, so each append leaves the newest
    ''' received text in view.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' The six harm_reg choices step by &amp;H40: 256, 320 and 384 for the three v buttons, and
    ''' 512, 576 (&amp;H240) and 640 (&amp;H280) for the three i buttons.
    ''' </summary>
    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = 320
    End Sub

    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = 256
    End Sub

    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = 384

    End Sub
    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = 512
    End Sub

    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H240
    End Sub

    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        harm_reg = &H280
    End Sub

    ''' <summary>
    ''' flay_display_static is 0 for the jt buttons and 1 for the dt buttons.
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
    ''' Sends both range values in one 13-byte frame. The body is laid out like a Modbus
    ''' write-multiple-registers request to start &amp;H0053 with 2 registers and 4 data bytes. Val
    ''' turns non-numeric text into 0.
    ''' </summary>
    Private Sub Button_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range.Click
        On Error GoTo fenveza
        Dim vi, crc As Integer
        Dim dat(10) As Byte
        vi = Val(TextBox_vrange.Text)
        crc = Val(TextBox_irange.Text)
        dat(0) = select_addr_value
        dat(1) = &H10
        dat(2) = 0
        dat(3) = &H53

        dat(4) = 0
        dat(5) = 2
        dat(6) = 4
        ' The range values go out high byte first, unlike the CRC. For example, 380 is sent as
        ' &H01, &H7C. A value above 65535 or below 0 overflows the Byte assignment, so On Error
        ' jumps to fenveza and nothing is sent.
        dat(7) = vi \ 256
        dat(8) = vi Mod 256
        dat(9) = crc \ 256
        dat(10) = crc Mod 256


        ' crc is reused: it held the second range value until now and from here holds the
        ' checksum.
        crc = CRC16(dat, UBound(dat))
        ReDim Preserve dat(12)
        dat(11) = crc Mod 256
        dat(12) = crc \ 256
        SerialPort1.Write(dat, 0, 13)
fenveza:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OKOnly, "提示")
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_PC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vi13.TextChanged

    End Sub

    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_vi24.Click

    End Sub

    Private Sub RadioButton_PB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows calt_all_count in the count box and zeroes the max/min/avg boxes of all 24 groups. It
    ''' then resets the per-channel arrays and the phase and total accumulators. The per-channel max
    ''' starts at -32767 here, while CheckBox_en_calt_count_CheckedChanged_1 starts it at 0.
    ''' </summary>
    Private Sub Button_clr_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        TextBox_calt_count.Text = calt_all_count


        TextBox_maxvi1.Text = 0
        TextBox_minvi1.Text = 0
        TextBox_avgvi1.Text = 0
        TextBox_maxvi2.Text = 0
        TextBox_minvi2.Text = 0
        TextBox_avgvi2.Text = 0
        TextBox_maxvi3.Text = 0
        TextBox_minvi3.Text = 0
        TextBox_avgvi3.Text = 0
        TextBox_maxvi4.Text = 0
        TextBox_minvi4.Text = 0
        TextBox_avgvi4.Text = 0
        TextBox_maxvi5.Text = 0
        TextBox_minvi5.Text = 0
        TextBox_avgvi5.Text = 0
        TextBox_maxvi6.Text = 0
        TextBox_minvi6.Text = 0
        TextBox_avgvi6.Text = 0
        TextBox_maxvi7.Text = 0
        TextBox_minvi7.Text = 0
        TextBox_avgvi7.Text = 0
        TextBox_maxvi8.Text = 0
        TextBox_minvi8.Text = 0
        TextBox_avgvi8.Text = 0
        TextBox_maxvi9.Text = 0
        TextBox_minvi9.Text = 0
        TextBox_avgvi9.Text = 0
        TextBox_maxvi10.Text = 0
        TextBox_minvi10.Text = 0
        TextBox_avgvi10.Text = 0
        TextBox_maxvi11.Text = 0
        TextBox_minvi11.Text = 0
        TextBox_avgvi11.Text = 0
        TextBox_maxvi12.Text = 0
        TextBox_minvi12.Text = 0
        TextBox_avgvi12.Text = 0
        TextBox_maxvi13.Text = 0
        TextBox_minvi13.Text = 0
        TextBox_avgvi13.Text = 0
        TextBox_maxvi14.Text = 0
        TextBox_minvi14.Text = 0
        TextBox_avgvi14.Text = 0
        TextBox_maxvi15.Text = 0
        TextBox_minvi15.Text = 0
        TextBox_avgvi15.Text = 0
        TextBox_maxvi16.Text = 0
        TextBox_minvi16.Text = 0
        TextBox_avgvi16.Text = 0
        TextBox_maxvi17.Text = 0
        TextBox_minvi17.Text = 0
        TextBox_avgvi17.Text = 0
        TextBox_MAXVI18.Text = 0
        TextBox_MINVI18.Text = 0
        TextBox_AVGVI18.Text = 0
        TextBox_MAXVI19.Text = 0
        TextBox_MINVI19.Text = 0
        TextBox_AVGVI19.Text = 0
        TextBox_MAXVI20.Text = 0
        TextBox_MINVI20.Text = 0
        TextBox_AVGVI20.Text = 0
        TextBox_MAXVI21.Text = 0
        TextBox_MINVI21.Text = 0
        TextBoX_AVGVI21.Text = 0
        TextBox_MAXVI22.Text = 0
        TextBox_MINVI22.Text = 0
        TextBox_AVGVI22.Text = 0
        TextBox_MAXVI24.Text = 0
        TextBox_MINVI24.Text = 0
        TextBox_AVGVI24.Text = 0
        TextBox_MAXVI23.Text = 0
        TextBox_MINVI23.Text = 0
        TextBox_AVGVI23.Text = 0
        Dim i As Integer
        ' Indices 0 to 23 cover the same 24 channels as the text boxes above.
        For i = 0 To 23
            max_vi_value(i) = -32767
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next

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
    ''' When checked, the count box must hold 10 to 3000000 inclusive. For example, "2500" is
    ''' accepted, while "5" or non-numeric text (Val gives 0) falls back to 10 with a warning. The
    ''' box is then locked. When unchecked, the box is unlocked and the count returns to 100. Either
    ''' way, all accumulators are reset afterwards, so the statistics restart with the new count.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        Dim all_count As Integer, i As Integer
        If CheckBox_en_calt_count.Checked = True Then
            all_count = Val(TextBox_calt_count.Text)
            If (all_count > 9) And (all_count < 3000001) Then
                calt_all_count = all_count
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到3000000之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        For i = 0 To 23
            max_vi_value(i) = 0
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next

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
    End Sub


    ''' <summary>
    ''' Sends a value given as a percentage of vi_range, big-endian in bytes 4–5. For example, with
    ''' vi_range 5000 and the default 50, ci is 2500, so dat(4) = 9 and dat(5) = 196 (9 × 256 + 196
    ''' = 2500).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo fenveza
        Dim i, ci As Integer, amp As Double, s As String
        Dim dat(5) As Byte

        ' If the user cancels, InputBox returns an empty string and no frame is sent.
        s = InputBox("请输入额定值的百分比", "请输入校准值，最大额定值的100%", 50)
        If s = "" Then Exit Sub
        ' Text that is not a number makes this conversion throw, and the error text is shown at
        ' fenveza.
        amp = s
        ' Assigning the Double result to an Integer rounds it. A result above 65535 or below 0
        ' overflows the Byte assignments below, so nothing is sent and the error is shown.
        ci = amp * vi_range / 100

        dat(0) = select_addr_value
        dat(1) = &HCE
        dat(2) = &HC3
        dat(3) = 0

        dat(4) = ci \ 256
        dat(5) = ci Mod &H100
        i = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = i Mod 256
        dat(7) = i \ 256


        SerialPort1.Write(dat, 0, 8)

fenveza:
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OKOnly, "提示")
    End Sub


    ''' <summary>
    ''' Writes a fixed &amp;HCE &amp;HC4 frame. dat(5) takes avg_4, which is at its default of 0
    ''' when the frame is built.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        On Error GoTo fenveza
        Dim g As Integer
        Dim avg_4 As Byte
        Dim dat(5) As Byte
        Dim recive_dat(3) As Double

        dat(0) = select_addr_value
        dat(1) = &HCE
        dat(2) = &HC4
        dat(3) = 0
        dat(4) = &H0
        dat(5) = avg_4
        g = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = g Mod 256
        dat(7) = g \ 256
        SerialPort1.Write(dat, 0, 8)
fenveza:
    End Sub

    Private Sub TabPage_maxmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_maxmin.Click

    End Sub

    Private Sub GroupBox_VI9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox_VI9.Enter

    End Sub

    Private Sub Label69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click

    End Sub

    Private Sub TextBox_calt_count_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_calt_count.TextChanged

    End Sub

    ''' <summary>
    ''' Copying the text means Button_range_Click sends the same value twice, unless TextBox_irange
    ''' is edited after the last change here.
    ''' </summary>
    Private Sub TextBox_vrange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vrange.TextChanged
        TextBox_irange.Text = TextBox_vrange.Text
    End Sub


    ''' <summary>
    ''' Writes one 8-byte frame laid out like a Modbus write-single-register request: function
    ''' &amp;H06, register &amp;H0009 and value &amp;H1234. Errors are dropped here without being
    ''' raised again.
    ''' </summary>
    Public Sub send_mima_progarm22()
        On Error GoTo fenveza
        Dim i As Integer
        Dim dat(5) As Byte

        dat(0) = select_addr_value
        dat(1) = &H6
        dat(2) = 0
        dat(3) = 9
        dat(4) = &H12
        dat(5) = &H34
        i = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = i Mod 256
        dat(7) = i \ 256
        SerialPort1.Write(dat, 0, 8)

fenveza:
    End Sub

    ''' <summary>
    ''' The send_mima_progarm22 frame goes first, then TimeDelay(1000) waits before the &amp;H5A
    ''' &amp;HD7 frame, which carries the same &amp;H12 &amp;H34 bytes. Because send_mima_progarm22
    ''' absorbs its own errors, a failure there does not stop this method from waiting and sending
    ''' the second frame. A failure in the second write jumps to fenveza silently.
    ''' </summary>
    Private Sub Button_IP_INIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_IP_INIT.Click
        On Error GoTo fenveza
        '算法解密
        Dim i As Integer
        send_mima_progarm22()
        TimeDelay(1000)
        Dim dat(5) As Byte

        dat(0) = select_addr_value
        dat(1) = &H5A
        dat(2) = &HD7    '不恢复复位
        dat(3) = &H0     '不回到BOOT
        dat(4) = &H12
        dat(5) = &H34
        i = CRC16(dat, UBound(dat))
        ReDim Preserve dat(7)
        dat(6) = i Mod 256
        dat(7) = i \ 256
        SerialPort1.Write(dat, 0, 8)

fenveza:
    End Sub


End Class
