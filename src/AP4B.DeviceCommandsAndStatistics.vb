' Code-behind for the statistics and device-command controls of a form that talks to a device over
' SerialPort1. The clear buttons reset the min/max/average fields and text boxes, and pause Timer1
' while the traffic counters are zeroed. Each command button builds an 8-byte frame and writes it
' to the port. A frame holds the address from select_addr_value, 0x5A, a command byte and three
' data bytes, followed by the CRC16 result split low byte then high. Showing or hiding the receive
' area sets flay_receive_arer, resizes the window and turns the save button on or off.
Option Explicit On
Imports System.IO.Ports
Partial Public Class AP4B
    Inherits System.Windows.Forms.Form




    Public Delegate Sub RecieveRefreshMethodDelegate(text As String)

    ''' <summary>
    ''' Resets every displayed statistic and its backing fields. The Integer 0 is converted
    ''' implicitly to the text "0".
    ''' </summary>
    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button_clr_zero.Click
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

        ' Current and voltage maxima restart at 0 and minima at 32767. The all_* sums and
        ' calt_count restart together below.
        max_ia_value = 0 '过流阈最大值
        min_ia_value = 32767 '过流阈值最小值
        avg_ia_value = 0 '过流阈值平均值
        all_ia_value = 0
        max_ib_value = 0 '过流阈最大值
        min_ib_value = 32767 '过流阈值最小值
        avg_ib_value = 0 '过流阈值平均值
        all_ib_value = 0
        max_ic_value = 0 '过流阈最大值
        min_ic_value = 32767 '过流阈值最小值
        avg_ic_value = 0 '过流阈值平均值
        all_ic_value = 0

        max_va_value = 0 '过流阈最大值
        min_va_value = 32767 '过流阈值最小值
        avg_va_value = 0 '过流阈值平均值
        all_va_value = 0

        max_vb_value = 0 '过流阈最大值
        min_vb_value = 32767 '过流阈值最小值
        avg_vb_value = 0 '过流阈值平均值
        all_vb_value = 0

        max_vc_value = 0 '过流阈最大值
        min_vc_value = 32767 '过流阈值最小值
        avg_vc_value = 0 '过流阈值平均值
        all_vc_value = 0


        ' Per-phase P and Q values can be signed, so their maxima restart at -32767 rather than 0.
        max_pa_value = -32767 '过流阈最大值
        min_pa_value = 32767 '过流阈值最小值
        avg_pa_value = 0 '过流阈值平均值
        all_pa_value = 0
        max_pb_value = -32767 '过流阈最大值
        min_pb_value = 32767 '过流阈值最小值
        avg_pb_value = 0 '过流阈值平均值
        all_pb_value = 0

        max_pc_value = -32767 '过流阈最大值
        min_pc_value = 32767 '过流阈值最小值
        avg_pc_value = 0 '过流阈值平均值
        all_pc_value = 0

        max_qa_value = -32767 '过流阈最大值
        min_qa_value = 32767 '过流阈值最小值
        avg_qa_value = 0 '过流阈值平均值
        all_qa_value = 0

        max_qb_value = -32767 '过流阈最大值
        min_qb_value = 32767 '过流阈值最小值
        avg_qb_value = 0 '过流阈值平均值
        all_qb_value = 0

        max_qc_value = -32767 '过流阈最大值
        min_qc_value = 32767 '过流阈值最小值
        avg_qc_value = 0 '过流阈值平均值
        all_qc_value = 0


        ' The totals use ten times wider seeds (±327670), except min_q_value, which keeps 32767.
        ' Power factor uses ±20000, and frequency's minimum starts at 500000.
        max_p_value = -327670 '过流阈最大值
        min_p_value = 327670 '过流阈值最小值
        avg_p_value = 0 '过流阈值平均值
        all_p_value = 0
        max_q_value = -327670 '过流阈最大值
        min_q_value = 32767 '过流阈值最小值
        avg_q_value = 0 '过流阈值平均值
        all_q_value = 0
        max_s_value = 0 '过流阈最大值
        min_s_value = 327670 '过流阈值最小值
        avg_s_value = 0 '过流阈值平均值
        all_s_value = 0

        max_pf_value = -20000 '过流阈最大值
        min_pf_value = 20000 '过流阈值最小值
        avg_pf_value = 0 '过流阈值平均值
        all_pf_value = 0

        max_f_value = 0 '过流阈最大值
        min_f_value = 500000 '过流阈值最小值
        avg_f_value = 0 '过流阈值平均值
        all_f_value = 0

        calt_count = 0
    End Sub

    ''' <summary>
    ''' Disabling Timer1 stops its Tick from running while the counters are zeroed. The 100 ms sleep
    ''' and DoEvents let queued window messages finish before the reset.
    ''' </summary>
    Private Sub Button_clr_count_Click(sender As System.Object, e As System.EventArgs) Handles Button_clr_count.Click

        Timer1.Enabled = False
        System.Threading.Thread.Sleep(100)
        System.Windows.Forms.Application.DoEvents()

        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0


        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Both conditions are checked with And, so the file name length is read even when the dialog
    ''' is cancelled. Only the plain text is written and any formatting is dropped.
    ''' </summary>
    Private Sub Button_save_receive_Click(sender As System.Object, e As System.EventArgs) Handles Button_save_receive.Click
        Dim SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog()
        SaveFileDialog1.DefaultExt = "*.txt"
        SaveFileDialog1.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        End If

    End Sub

    Private Sub Button_receive_box_Click(sender As System.Object, e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button caption itself holds the show/hide state. A caption matching neither string
    ''' leaves everything unchanged.
    ''' </summary>
    Private Sub Button_display_receive_Click(sender As System.Object, e As System.EventArgs) Handles Button_display_receive.Click
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            ' Showing the area enlarges the window to 543×308, clears the counters and the
            ' received text, and enables saving. Enabled = 1 converts to True.
            flay_receive_arer = &H37
            Me.Width = 543
            TabControl1.Height = 274
            Me.Height = 308
            send_data_count = 0
            receive_data_count = 0
            RichTextBox_receive.Text = ""
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            Button_save_receive.Enabled = 1
        ElseIf Button_display_receive.Text = "关闭接收区" Then
            Button_display_receive.Text = "显示接收区"
            ' Hiding the area shrinks the window back to 137 high and disables saving (0 converts
            ' to False).
            flay_receive_arer = &H0
            Me.Width = 543
            TabControl1.Height = 114
            Me.Height = 137
            Button_save_receive.Enabled = 0
        End If
    End Sub

    ''' <summary>
    ''' Sends command 0xCB only when PF_ALL lies strictly between 4900 and 5100. Otherwise it shows
    ''' a prompt and writes nothing.
    ''' </summary>
    Private Sub Button_phase_Click(sender As System.Object, e As System.EventArgs) Handles Button_phase.Click
        ' Any error, such as a closed port or an invalid CRC byte, jumps to L1, which shows the
        ' error message. No frame is sent.
        On Error GoTo L1

        Dim crch_value As Integer
        Dim send_byte(5) As Byte

        If ((PF_ALL > 4900) And (PF_ALL < 5100)) Then
            send_byte(0) = select_addr_value
            send_byte(1) = &H5A
            send_byte(2) = &HCB
            send_byte(3) = &H0
            send_byte(4) = &H0
            send_byte(5) = &H0
            ' The upper bound, 5, is passed to CRC16 as its second argument.
            crch_value = CRC16(send_byte, UBound(send_byte))
            ' ReDim Preserve grows the array to eight bytes and keeps the first six.
            ReDim Preserve send_byte(7)
            ' Low byte first. For example, a CRC of 4660 (0x1234) gives byte 6 = 52 (0x34) and
            ' byte 7 = 18 (0x12).
            send_byte(6) = crch_value Mod 256
            send_byte(7) = crch_value \ 256
            SerialPort1.Write(send_byte, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", MsgBoxStyle.OkOnly, "提示")
        End If

        Exit Sub
L1:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")

    End Sub


    ''' <summary>
    ''' Writes one frame carrying command 0xD4 with all data bytes zero.
    ''' </summary>
    Sub send_init_progarm()
        ' Errors here show a message, but Button_init_Click cannot tell whether a write failed.
        On Error GoTo L2
        Dim crch_value As Integer
        Dim send_byte(5) As Byte

        send_byte(0) = select_addr_value
        send_byte(1) = &H5A
        send_byte(2) = &HD4
        send_byte(3) = &H0
        send_byte(4) = &H0
        send_byte(5) = &H0
        crch_value = CRC16(send_byte, UBound(send_byte))
        ReDim Preserve send_byte(7)
        send_byte(6) = crch_value Mod 256
        send_byte(7) = crch_value \ 256
        SerialPort1.Write(send_byte, 0, 8)
        Exit Sub
L2:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")

    End Sub
    ''' <summary>
    ''' After a Yes confirmation, the init frame is written five times, 100 ms apart. DoEvents keeps
    ''' the form responsive between writes. Errors raised here jump to L3 and are dropped without a
    ''' message.
    ''' </summary>
    Private Sub Button_init_Click(sender As System.Object, e As System.EventArgs) Handles Button_init.Click
        On Error GoTo L3

        Dim res As Byte
        Dim send_byte(5) As Byte
        Dim i As Byte

        ' MsgBox returns a MsgBoxResult that fits in a Byte, and vbYes is 6.
        res = MsgBox("兄弟你确定产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")

        If res = vbYes Then
            For i = 0 To 4
                send_init_progarm()
                System.Threading.Thread.Sleep(100)
                System.Windows.Forms.Application.DoEvents()
            Next
        End If

        Exit Sub
L3:

    End Sub

    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Sends command 0xCF, with the selected input type encoded in the last data byte.
    ''' </summary>
    Private Sub Button_input_type_Click(sender As System.Object, e As System.EventArgs) Handles Button_input_type.Click
        On Error GoTo L1

        Dim temp_value As Byte
        Dim crch_value As Integer
        Dim send_byte(5) As Byte

        ' With no selection, SelectedIndex is -1. Assigning that to a Byte overflows, jumps to L1,
        ' and nothing is sent.
        temp_value = ComboBox_INPUT_TYPE.SelectedIndex

        ' Indexes 0–3 become 16–19 and indexes 4–15 become 21–32, skipping 20. For example, index
        ' 5 is sent as 22. Indexes of 16 and above go out unchanged.
        If temp_value < 4 Then
            temp_value += 16
        ElseIf temp_value < 16 Then
            temp_value += 17
        End If

        send_byte(0) = select_addr_value
        send_byte(1) = &H5A
        send_byte(2) = &HCF
        send_byte(3) = &H0
        send_byte(4) = &H0
        send_byte(5) = temp_value
        crch_value = CRC16(send_byte, UBound(send_byte))
        ReDim Preserve send_byte(7)
        send_byte(6) = crch_value Mod 256
        send_byte(7) = crch_value \ 256
        SerialPort1.Write(send_byte, 0, 8)

        Exit Sub
L1:

    End Sub

    ''' <summary>
    ''' Sends command 0xD0 with the selected range index. As with the input type, no selection
    ''' overflows the Byte and sends nothing.
    ''' </summary>
    Private Sub Button_input_range_Click(sender As System.Object, e As System.EventArgs) Handles Button_input_range.Click
        On Error GoTo L2

        Dim temp_value As Byte
        Dim crch_value As Integer
        Dim send_byte(5) As Byte

        temp_value = ComboBox_INTPUT_RANGE.SelectedIndex
        ' Any index above 2 is sent as 0.
        If temp_value > 2 Then
            temp_value = 0
        End If

        send_byte(0) = select_addr_value
        send_byte(1) = &H5A
        send_byte(2) = &HD0
        send_byte(3) = &H0
        send_byte(4) = &H0
        send_byte(5) = temp_value
        crch_value = CRC16(send_byte, UBound(send_byte))
        ReDim Preserve send_byte(7)
        send_byte(6) = crch_value Mod 256
        send_byte(7) = crch_value \ 256
        SerialPort1.Write(send_byte, 0, 8)

        Exit Sub
L2:

    End Sub


    ''' <summary>
    ''' Command 0xD1 carries 0x5A in the first data byte. Write failures are swallowed at L3.
    ''' </summary>
    Private Sub Button_OUTZERO_Click(sender As System.Object, e As System.EventArgs) Handles Button_OUTZERO.Click

        On Error GoTo L3

        Dim crch_value As Integer
        Dim send_byte(5) As Byte

        send_byte(0) = select_addr_value
        send_byte(1) = &H5A
        send_byte(2) = &HD1
        send_byte(3) = &H5A
        send_byte(4) = &H0
        send_byte(5) = &H0
        crch_value = CRC16(send_byte, UBound(send_byte))
        ReDim Preserve send_byte(7)
        send_byte(6) = crch_value Mod 256
        send_byte(7) = crch_value \ 256
        SerialPort1.Write(send_byte, 0, 8)

        Exit Sub
L3:

    End Sub

    ''' <summary>
    ''' Same frame as the zero-output command, but with command byte 0xD2. Failures are dropped at
    ''' L4.
    ''' </summary>
    Private Sub Button_OUTMAX_Click(sender As System.Object, e As System.EventArgs) Handles Button_OUTMAX.Click
        On Error GoTo L4
        Dim crch_value As Integer
        Dim send_byte(5) As Byte

        send_byte(0) = select_addr_value
        send_byte(1) = &H5A
        send_byte(2) = &HD2
        send_byte(3) = &H5A
        send_byte(4) = &H0
        send_byte(5) = &H0
        crch_value = CRC16(send_byte, UBound(send_byte))
        ReDim Preserve send_byte(7)
        send_byte(6) = crch_value Mod 256
        send_byte(7) = crch_value \ 256
        SerialPort1.Write(send_byte, 0, 8)

        Exit Sub
L4:

    End Sub

    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub
    ''' <summary>
    ''' Moving the caret to the end after each change keeps the newest received text in view.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub
End Class
