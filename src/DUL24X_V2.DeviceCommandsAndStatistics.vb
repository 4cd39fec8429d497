' Resets the running statistics and sends command frames to the device on SerialPort1. One group
' of handlers reseeds the shared max/min/average accumulators: the 24-entry per-channel arrays and
' the scalar p, q, s, pf and f sets. The other group builds a frame of address, function byte and
' payload, passes it to CRC16, and appends the CRC low byte first; this matches the Modbus RTU
' layout. vi_range is shared state: Button_fbl_Click may replace it before sending it, and
' Button2_Click scales its percentage by it. Button_IP_INIT_Click sends send_mima_progarm22's
' frame first and its own frame only after a TimeDelay pause.
Partial Public Class DUL24X_V2
    Inherits Form


    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

    ''' <summary>
    ''' Restarts statistics collection. It shows the target count calt_all_count in the count box
    ''' and zeroes the max/min/avg boxes of all 24 channels. It then reseeds the shared accumulators
    ''' and sets calt_count back to 0.
    ''' </summary>
    Private Sub Button_clr_zero_Click(sender As Object, e As EventArgs) Handles Button_clr_zero.Click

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

        ' Each max starts at a low sentinel and each min at a high one, so the first sample after
        ' the reset replaces both. For example, a first reading of 120 beats max -32767 and
        ' undercuts min 32767. The all_* sums and the averages restart at 0.
        Dim i As Integer
        For i = 0 To 23
            max_vi_value(i) = -32767
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next i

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

        ' The p, q and s sets use sentinels ten times wider (327670) than the per-phase values,
        ' and frequency starts with a min of 500000.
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
    ''' Checking the box takes the target count from the text box and locks the box; unchecking
    ''' unlocks it and falls back to 100. Either way the accumulators are reseeded, but, unlike
    ''' Button_clr_zero, calt_count and the displayed boxes are left as they are.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        If CheckBox_en_calt_count.Checked = True Then
            Dim tempval As Integer

            ' Val reads the leading number and yields 0 for non-numeric text, so "abc" falls to
            ' the else branch and becomes 10. The accepted range is 10 to 3000000 inclusive: 10
            ' passes, while 9 and 3000001 do not.
            tempval = Val(TextBox_calt_count.Text)
            If tempval > 9 And tempval < 3000001 Then
                calt_all_count = tempval
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到3000000之间！", 6, "提示")
            End If

            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' Same reseeding as Button_clr_zero, so the statistics restart whenever the count mode
        ' changes.
        Dim i As Integer
        For i = 0 To 23
            max_vi_value(i) = 0
            min_vi_value(i) = 32767
            avg_vi_value(i) = 0
            all_vi_value(i) = 0
        Next i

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
    ''' Sends the &amp;HCE, &amp;HC3 command, whose value is the entered percentage of vi_range.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer, tempval As Double, tempval2 As Integer, tempstr As String

        ' A cancelled entry skips the command; a non-numeric one cannot convert to Double and
        ' jumps to cmderr_handle, which shows the error.
        tempstr = InputBox("请输入额定值的百分比", "请输入校准值，最大额定值的100%", 50)
        If tempstr = "" Then Exit Sub
        tempval = tempstr

        ' Scales the percentage to device units and rounds it to Integer. With vi_range 10000, an
        ' entry of 50 gives 5000, sent as high byte 19 and low byte 136 (19*256+136 = 5000). A
        ' result above 65535 or below 0 cannot fit the two bytes, and the error goes to
        ' cmderr_handle, which reports it.
        tempval2 = tempval * vi_range / 100

        sendbuf(0) = select_addr_value
        sendbuf(1) = &HCE
        sendbuf(2) = &HC3
        sendbuf(3) = 0
        sendbuf(4) = tempval2 \ 256
        sendbuf(5) = tempval2 Mod 256
        ' CRC16 gets the buffer and its upper bound 5. ReDim Preserve then grows the buffer to
        ' eight bytes, keeping the six payload bytes, and the CRC goes in low byte first.
        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
' Reached only through On Error; the Exit Sub above keeps a successful send from showing a
' message.
cmderr_handle:
        MsgBox(Err.Description, MsgBoxStyle.OKOnly, "提示")
    End Sub

    ''' <summary>
    ''' Sends the &amp;HCE, &amp;HC4 command. cmd1 is never assigned here, so the last payload byte
    ''' is its default 0. Errors jump to an empty handler, so a failed write ends without any
    ''' message.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim cmd1 As Byte
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer, tempval(0 To 3) As Double

        sendbuf(0) = select_addr_value
        sendbuf(1) = &HCE
        sendbuf(2) = &HC4
        sendbuf(3) = 0
        sendbuf(4) = 0
        sendbuf(5) = cmd1
        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    Private Sub TabPage_maxmin_Click(sender As Object, e As EventArgs) Handles TabPage_maxmin.Click

    End Sub

    Private Sub GroupBox_VI9_Enter(sender As Object, e As EventArgs) Handles GroupBox_VI9.Enter

    End Sub

    Private Sub Label69_Click(sender As Object, e As EventArgs) Handles Label69.Click

    End Sub

    Private Sub TextBox_calt_count_TextChanged(sender As Object, e As EventArgs) Handles TextBox_calt_count.TextChanged
    End Sub

    ''' <summary>
    ''' Copies every edit of TextBox_vrange into TextBox_irange, so the two boxes always show the
    ''' same text.
    ''' </summary>
    Private Sub TextBox_vrange_TextChanged(sender As Object, e As EventArgs) Handles TextBox_vrange.TextChanged
        TextBox_irange.Text = TextBox_vrange.Text
    End Sub
    ''' <summary>
    ''' Writes &amp;H1234 to register 9 with function 6 (write single register);
    ''' Button_IP_INIT_Click sends this frame first. Errors end in the empty handler.
    ''' </summary>
    Public Sub send_mima_progarm22()
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer

        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H9
        sendbuf(4) = &H12
        sendbuf(5) = &H34

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub
    ''' <summary>
    ''' Sends two frames in order: first the register write from send_mima_progarm22, then, after
    ''' TimeDelay(1000) returns, a frame with bytes &amp;H5A, &amp;HD7 and payload &amp;H1234. Both
    ''' frames use the same select_addr_value.
    ''' </summary>
    Private Sub Button_IP_INIT_Click(sender As Object, e As EventArgs) Handles Button_IP_INIT.Click
        On Error GoTo cmderr_handle
        Dim crc_value As Integer

        send_mima_progarm22()
        TimeDelay(1000)



        Dim sendbuf(0 To 5) As Byte


        sendbuf(0) = select_addr_value
        sendbuf(1) = &H5A
        sendbuf(2) = &HD7
        sendbuf(3) = 0
        sendbuf(4) = &H12
        sendbuf(5) = &H34
        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256

        SerialPort1.Write(sendbuf, 0, 8)

' No Exit Sub comes before the label, so a successful send runs straight into it and ends.
cmderr_handle:
    End Sub

    ''' <summary>
    ''' Buttons 6, 5 and 7 differ only in the value written to register &amp;H64: 0 here, 1 in
    ''' Button5_Click and 2 in Button7_Click.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer
        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H64
        sendbuf(4) = 0
        sendbuf(5) = 0

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    ''' <summary>
    ''' Writes 1 to register &amp;H64.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer

        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H64
        sendbuf(4) = 0
        sendbuf(5) = 1

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    ''' <summary>
    ''' Writes the entered value to register &amp;H4E, high byte first; 50 gives bytes 0 and 50. A
    ''' cancelled or non-numeric entry cannot convert to Integer, and a negative value or one above
    ''' 65535 cannot split into bytes. Each of these cases ends in the empty handler, and nothing is
    ''' sent.
    ''' </summary>
    Private Sub Button_CUT_ZERO_Click(sender As Object, e As EventArgs) Handles Button_CUT_ZERO.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer
        Dim tempval As Integer
        tempval = InputBox("请输入零点屏蔽值", "请输入输入零点屏蔽值", 50)


        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H4E
        sendbuf(4) = tempval \ 256
        sendbuf(5) = tempval Mod 256

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    ''' <summary>
    ''' Uses function &amp;H10 (write multiple registers) to set registers &amp;H65 and &amp;H66 to
    ''' the same value in one frame. Button_range_v_zero_Click and Button_range_i_zero_Click write
    ''' these two registers one at a time.
    ''' </summary>
    Private Sub Button_range_zero_Click(sender As Object, e As EventArgs) Handles Button_range_zero.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 10) As Byte, crc_value As Integer
        Dim tempval As Integer
        tempval = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的50%", 20)

        ' Only an upper bound is checked: 50 is accepted, and 51 is refused with a message.
        If tempval > 50 Then
            MsgBox("输入错误")
            Exit Sub
        End If

        ' The percentage is sent in hundredths: 20 becomes 2000, split into bytes 7 and 208.
        tempval = tempval * 100

        ' Frame layout: address, function, start register 0/&H65, register count 0/2, byte count
        ' 4, then the two values.
        sendbuf(0) = select_addr_value
        sendbuf(1) = &H10
        sendbuf(2) = 0
        sendbuf(3) = &H65
        sendbuf(4) = 0
        sendbuf(5) = 2
        sendbuf(6) = 4

        sendbuf(7) = tempval \ 256
        sendbuf(8) = tempval Mod 256
        sendbuf(9) = tempval \ 256
        sendbuf(10) = tempval Mod 256

        ' UBound is 10 here, and the buffer grows to 13 bytes so the CRC follows the eleven
        ' payload bytes.
        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 12)

        sendbuf(11) = crc_value Mod 256
        sendbuf(12) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 13)
        Exit Sub
cmderr_handle:
    End Sub


    ''' <summary>
    ''' Writes 2 to register &amp;H64.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer
        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H64
        sendbuf(4) = 0
        sendbuf(5) = 2

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    ''' <summary>
    ''' Sends vi_range to register &amp;H4B. Only entries above 999 replace vi_range, so a smaller
    ''' number resends the previous value, which Button2_Click also uses for its scaling.
    ''' Non-numeric text fails the Integer conversion, and nothing is sent.
    ''' </summary>
    Private Sub Button_fbl_Click(sender As Object, e As EventArgs) Handles Button_fbl.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer, tempint As Integer

        tempint = TextBox_fbl.Text
        If tempint > 999 Then
            vi_range = tempint
        End If
        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H4B
        sendbuf(4) = vi_range \ 256
        sendbuf(5) = vi_range Mod 256

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    Private Sub TextBox_fbl_TextChanged(sender As Object, e As EventArgs) Handles TextBox_fbl.TextChanged

    End Sub

    Private Sub Button_range_v_zero_Click(sender As Object, e As EventArgs) Handles Button_range_v_zero.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer, tempval As Double, tempval2 As Integer


        ' tempval is a Double, so a fractional percentage is kept until scaling; 12.5 becomes
        ' 1250, sent as bytes 4 and 226.
        tempval = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的80%", 20)

        ' Accepts values up to 80, a wider limit than the 50 in Button_range_zero_Click.
        If tempval > 80 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        ' Assigning the Double to an Integer rounds to the nearest whole hundredth.
        tempval2 = tempval * 100

        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H65
        sendbuf(4) = tempval2 \ 256
        sendbuf(5) = tempval2 Mod 256

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

    ''' <summary>
    ''' Same as Button_range_v_zero_Click, but writes register &amp;H66 instead of &amp;H65.
    ''' </summary>
    Private Sub Button_range_i_zero_Click(sender As Object, e As EventArgs) Handles Button_range_i_zero.Click
        On Error GoTo cmderr_handle
        Dim sendbuf(0 To 5) As Byte, crc_value As Integer, tempval As Double, tempval2 As Integer


        tempval = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的80%", 20)

        If tempval > 80 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        tempval2 = tempval * 100

        sendbuf(0) = select_addr_value
        sendbuf(1) = &H6
        sendbuf(2) = 0
        sendbuf(3) = &H66
        sendbuf(4) = tempval2 \ 256
        sendbuf(5) = tempval2 Mod 256

        crc_value = CRC16(sendbuf, UBound(sendbuf))
        ReDim Preserve sendbuf(0 To 7)

        sendbuf(6) = crc_value Mod 256
        sendbuf(7) = crc_value \ 256
        SerialPort1.Write(sendbuf, 0, 8)
        Exit Sub
cmderr_handle:
    End Sub

End Class
