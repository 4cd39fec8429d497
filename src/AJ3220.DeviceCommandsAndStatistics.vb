' Builds and sends fixed command frames to a device on SerialPort1 and manages the form's
' statistics, counters and receive area. Each command frame puts select_addr_value in its first
' byte, then fixed bytes, then a two-byte CRC16 checksum taken from the earlier bytes, low byte
' first. The statistic reset clears the max, min, average and sum fields and calt_count, which
' other parts of the class share. The counter reset pauses Timer1 around its work. The
' receive-area toggle resizes the form and turns saving on or off.
Imports System.IO.Ports
Imports Microsoft.VisualBasic
Imports System.Threading.Thread
Imports System.Math

Partial Public Class AJ3220
    Inherits System.Windows.Forms.Form

    Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

    ''' <summary>
    ''' Resets both the displayed statistics and the running fields behind them. Max fields of
    ''' signed quantities restart at large negative values and min fields at large positive ones, so
    ''' each starts from the far end of its range. Sums, averages and calt_count restart at zero.
    ''' Assigning 0 to a Text property relies on implicit conversion and stores the string "0".
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        TextBox_maxia.Text = 0
        TextBox_minia.Text = 0
        TextBox_avgia.Text = 0
        TextBox_maxib.Text = 0
        TextBox_minib.Text = 0
        TextBox_avgib.Text = 0
        TextBox_maxic.Text = 0
        TextBox_minic.Text = 0
        TextBox_avgic.Text = 0

        TextBox_maxva.Text = 0
        TextBox_minva.Text = 0
        TextBox_avgva.Text = 0
        TextBox_maxvb.Text = 0
        TextBox_minvb.Text = 0
        TextBox_avgvb.Text = 0
        TextBox_maxvc.Text = 0
        TextBox_minvc.Text = 0
        TextBox_avgvc.Text = 0

        TextBox_maxpa.Text = 0
        TextBox_minpa.Text = 0
        TextBox_avgpa.Text = 0
        TextBox_maxpb.Text = 0
        TextBox_minpb.Text = 0
        TextBox_avgpb.Text = 0
        TextBox_maxpc.Text = 0
        TextBox_minpc.Text = 0
        TextBox_avgpc.Text = 0

        TextBox_maxqa.Text = 0
        TextBox_minqa.Text = 0
        TextBox_avgqa.Text = 0
        TextBox_maxqb.Text = 0
        TextBox_minqb.Text = 0
        TextBox_avgqb.Text = 0
        TextBox_maxqc.Text = 0
        TextBox_minqc.Text = 0
        TextBox_avgqc.Text = 0

        TextBox_maxp.Text = 0
        TextBox_minp.Text = 0
        TextBox_avgp.Text = 0
        TextBox_maxq.Text = 0
        TextBox_minq.Text = 0
        TextBox_avgq.Text = 0
        TextBox_maxs.Text = 0
        TextBox_mins.Text = 0
        TextBox_avgs.Text = 0

        TextBox_maxpf.Text = 0
        TextBox_minpf.Text = 0
        TextBox_avgpf.Text = 0
        TextBox_maxf.Text = 0
        TextBox_minf.Text = 0
        TextBox_avgf.Text = 0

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

        ' The a, b and c values in this group and the next start max at -32767 rather than 0,
        ' because their readings can be negative.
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

        ' Totals use bounds ten times wider than the per-phase groups, for example -327670 against
        ' -32767.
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
    ''' Timer1 is stopped and pending messages are pumped before the counters are zeroed, so its
    ''' tick handler cannot run in the middle of the reset. The timer is re-enabled afterwards even
    ''' if it was off before the click.
    ''' </summary>
    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        Timer1.Enabled = False
        Sleep(100)
        Application.DoEvents()
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the receive box as plain text, which drops any formatting. Nothing is written if the
    ''' dialog is cancelled or returns an empty name.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim s As New SaveFileDialog
        s.DefaultExt = "*.txt"
        s.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If s.ShowDialog = Windows.Forms.DialogResult.OK And s.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(s.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button caption holds the toggle state. Showing the area sets flay_receive_arer to 55,
    ''' enlarges the form to 308 high with a 274-high tab control, zeroes the counters and clears
    ''' old text. Hiding sets it to 0, shrinks the form to 137, the tabs to 114, and disables
    ''' saving. A caption matching neither branch does nothing.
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

    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_phase.Click
        ' Any runtime error, such as a closed port or a write timeout, jumps to label1, and the
        ' click ends with the error message.
        On Error GoTo label1
        Dim crc16_return As Integer
        Dim crc16_data_one(0 To 5) As Byte
        ' The frame is sent only when PF_ALL lies strictly between 4900 and 5100. For example,
        ' 5000 sends it, while 4900 or 5100 shows the warning instead.
        If (PF_ALL > 4900 And PF_ALL < 5100) Then
            crc16_data_one(0) = select_addr_value
            crc16_data_one(1) = &H5A
            crc16_data_one(2) = &HCB
            crc16_data_one(3) = &H0
            crc16_data_one(4) = &H0
            crc16_data_one(5) = &H0
            ' UBound gives 5 here, the last index of the six-byte body. The array is then grown to
            ' eight bytes, and Preserve keeps the body.
            crc16_return = CRC16(crc16_data_one, UBound(crc16_data_one))
            ReDim Preserve crc16_data_one(0 To 7)
            ' The CRC is stored low byte first. For example, 4660 (&H1234) gives 4660 Mod 256 = 52
            ' (&H34) at index 6 and 4660 \ 256 = 18 (&H12) at index 7.
            crc16_data_one(6) = crc16_return Mod 256
            crc16_data_one(7) = crc16_return \ 256
            SerialPort1.Write(crc16_data_one, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")
        End If
        Exit Sub
label1:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub
    ''' <summary>
    ''' Sends the frame body select_addr_value, &amp;H5A, &amp;HCC, 0, 0, 0, followed by its CRC16,
    ''' as eight bytes in total.
    ''' </summary>
    Public Sub send_init_progarm()
        ' Errors jump to label1, which shows the error message; callers cannot tell whether the
        ' frame was written.
        On Error GoTo label1
        Dim crc16_return As Integer
        Dim crc16_data_one(0 To 5) As Byte
        crc16_data_one(0) = select_addr_value
        crc16_data_one(1) = &H5A
        crc16_data_one(2) = &HCC
        crc16_data_one(3) = &H0
        crc16_data_one(4) = &H0
        crc16_data_one(5) = &H0
        crc16_return = CRC16(crc16_data_one, UBound(crc16_data_one))
        ReDim Preserve crc16_data_one(0 To 7)
        crc16_data_one(6) = crc16_return Mod 256
        crc16_data_one(7) = crc16_return \ 256
        SerialPort1.Write(crc16_data_one, 0, 8)
        Exit Sub
label1:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub
    ''' <summary>
    ''' After confirmation the same frame is written five times, 100 ms apart, with DoEvents keeping
    ''' the form responsive between writes. The label has no code, so errors end the handler with no
    ''' message.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo label1
        Dim i, i1 As Byte
        Dim crc16_data_one(0 To 5) As Byte
        ' Any answer other than Yes leaves
        ' without sending.
        i = MsgBox("兄弟你确定产品初始化，初始化后产品将需要重新调试", vbYesNo, "提示")
        If i = vbYes Then
            i1 = 0
            Do
                send_init_progarm()
                Sleep(100)
                Application.DoEvents()

                ' The loop counter runs from 0, and the loop stops once it reaches 5, which gives
                ' five sends.
                i1 = i1 + 1
            Loop Until i1 = 5
        Else
            Exit Sub
        End If
        Exit Sub
label1:
    End Sub
    ''' <summary>
    ''' Builds a 23-byte body: the address, six fixed header bytes, and sixteen zero bytes from
    ''' index 7 to 22. The CRC over that body fills indices 23 and 24, and all 25 bytes are written.
    ''' Declining the prompt sends nothing.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click
        On Error GoTo label1
        Dim crc16_return, i As Integer
        Dim crc16_data_one(0 To 22) As Byte
        i = MsgBox("您确定要清零吗", vbYesNo, "提示")
        If i = vbYes Then
            crc16_data_one(0) = select_addr_value
            crc16_data_one(1) = &H10
            crc16_data_one(2) = &H0
            crc16_data_one(3) = &H10
            crc16_data_one(4) = &H0
            crc16_data_one(5) = &H8
            crc16_data_one(6) = &H10
            crc16_data_one(7) = &H0
            crc16_data_one(8) = &H0
            crc16_data_one(9) = &H0
            crc16_data_one(10) = &H0
            crc16_data_one(11) = &H0
            crc16_data_one(12) = &H0
            crc16_data_one(13) = &H0
            crc16_data_one(14) = &H0
            crc16_data_one(15) = &H0
            crc16_data_one(16) = &H0
            crc16_data_one(17) = &H0
            crc16_data_one(18) = &H0
            crc16_data_one(19) = &H0
            crc16_data_one(20) = &H0
            crc16_data_one(21) = &H0
            crc16_data_one(22) = &H0
            crc16_return = CRC16(crc16_data_one, UBound(crc16_data_one))
            ReDim Preserve crc16_data_one(0 To 24)
            crc16_data_one(23) = crc16_return Mod 256
            crc16_data_one(24) = crc16_return \ 256
            SerialPort1.Write(crc16_data_one, 0, 25)
        Else
            Exit Sub
        End If
        Exit Sub
label1:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示")
    End Sub

    ''' <summary>
    ''' The body here is the address, &amp;H5A, &amp;HC8 and three &amp;H18 bytes, and the frame is
    ''' sent with no prompt. Errors are dropped silently because the label has no code.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init_energy.Click
        On Error GoTo label1
        Dim crc16_return As Integer
        Dim crc16_data_one(0 To 5) As Byte
        crc16_data_one(0) = select_addr_value
        crc16_data_one(1) = &H5A
        crc16_data_one(2) = &HC8
        crc16_data_one(3) = &H18
        crc16_data_one(4) = &H18
        crc16_data_one(5) = &H18
        crc16_return = CRC16(crc16_data_one, UBound(crc16_data_one))
        ReDim Preserve crc16_data_one(0 To 7)
        crc16_data_one(6) = crc16_return Mod 256
        crc16_data_one(7) = crc16_return \ 256
        SerialPort1.Write(crc16_data_one, 0, 8)
        Exit Sub
label1:
    End Sub
    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' This frame and the one in the next handler differ only in byte 5, which is 1 here and 0
    ''' there. Both send eight bytes and drop errors silently.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo label1
        Dim crc16_return As Integer
        Dim crc16_data_one(0 To 5) As Byte

        crc16_data_one(0) = select_addr_value
        crc16_data_one(1) = &H5A
        crc16_data_one(2) = &HCD
        crc16_data_one(3) = &H0


        crc16_data_one(4) = &H0
        crc16_data_one(5) = &H1
        crc16_return = CRC16(crc16_data_one, UBound(crc16_data_one))
        ReDim Preserve crc16_data_one(0 To 7)
        crc16_data_one(6) = crc16_return Mod 256
        crc16_data_one(7) = crc16_return \ 256
        SerialPort1.Write(crc16_data_one, 0, 8)
        Exit Sub
label1:
    End Sub

    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo label1
        Dim crc16_return As Integer
        Dim crc16_data_one(0 To 5) As Byte

        crc16_data_one(0) = select_addr_value
        crc16_data_one(1) = &H5A
        crc16_data_one(2) = &HCD

        crc16_data_one(3) = &H0
        crc16_data_one(4) = &H0
        crc16_data_one(5) = &H0
        crc16_return = CRC16(crc16_data_one, UBound(crc16_data_one))
        ReDim Preserve crc16_data_one(0 To 7)
        crc16_data_one(6) = crc16_return Mod 256
        crc16_data_one(7) = crc16_return \ 256
        SerialPort1.Write(crc16_data_one, 0, 8)
        Exit Sub
label1:

    End Sub

    ''' <summary>
    ''' Moving the caret to the end and scrolling to it keeps the newest received text in view each
    ''' time the text changes.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    Private Sub RadioButton_VC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_VC.CheckedChanged

    End Sub
End Class
