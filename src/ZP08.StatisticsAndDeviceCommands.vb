' Resets the running statistics that ZP08 keeps for each measured quantity and sends fixed command
' frames to the selected device over SerialPort1. Each statistic is a group of shared fields: a
' max, min, avg and running sum per quantity, plus the sample counter calt_count and the target
' calt_all_count. The reset handlers therefore seed the whole set together. Command handlers fill
' a byte array that starts with select_addr_value and a function code, compute CRC16 over it, grow
' the array by two bytes, append the checksum low byte first and write the frame in one call.
Imports Microsoft.Win32

Imports System.IO.Ports
Imports System.Threading

Partial Public Class ZP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the target only while the checkbox is checked. The test is strictly above 9 and below
    ''' 30001, so 10 to 30000 is accepted. Val reads the leading number, so "abc" gives 0 and "250
    ''' pts" gives 250. A Double such as 12.5 goes into the Integer by banker's rounding, giving 12.
    ''' A rejected value sets both calt_all_count and the box to 10. Unchecking unlocks the box and
    ''' restores 100.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox_en_calt_count.Checked Then
            Dim len As Integer


            len = Val(TextBox_calt_count.Text)

            If (len > 9 And len < 30001) Then
                calt_all_count = len
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", vbAbortRetryIgnore + vbYesNo, "提示")
            End If

            ' While checked, the box is locked so its text stays equal to the accepted target;
            ' only the Else branch unlocks it.
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' Both branches then reseed every statistic. Max fields start at 0 or a negative bound and
        ' min fields at a high bound, so any reading lying between the two seeds is above the max
        ' seed and below the min seed. Sums and averages start at 0.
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

        ' These quantities can be negative, so their max seed is -32767 rather than 0. The P total
        ' uses seeds ten times wider, ±327670.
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


        ' Power factor uses ±10000 here, and frequency spans 0 to 500000.
        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0


        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0

        ' Zeroing calt_count together with the sums makes the count and the totals start from the
        ' same point.
        calt_count = 0


    End Sub

    ''' <summary>
    ''' Reseeds the same fields as the checkbox handler but leaves calt_all_count and the text box
    ''' as they are. The power-factor seeds here are ±20000.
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

    Private Sub Button_clr_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_count.Click
        ' Timer1 is stopped for the whole reset and started again at the end, so no tick runs
        ' between zeroing the fields and zeroing their text boxes. The 100 ms sleep and DoEvents
        ' let pending messages finish before the reset.
        Timer1.Enabled = False
        Thread.Sleep(100)
        Application.DoEvents()

        ' The counter fields and their display boxes are zeroed together, so what is shown matches
        ' the stored counts.
        send_data_count = 0
        receive_data_count = 0
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the receive box as plain text, so any formatting is dropped. A cancelled dialog writes
    ''' nothing.
    ''' </summary>
    Private Sub Button_save_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_receive.Click
        Dim sav_file As New SaveFileDialog
        sav_file.DefaultExt = "*.txt"
        sav_file.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If sav_file.ShowDialog = DialogResult.OK And sav_file.FileName.Length > 0 Then
            RichTextBox_receive.SaveFile(sav_file.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub Button_receive_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_receive_box.Click
        RichTextBox_receive.Text = ""
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_display_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_display_receive.Click
        ' The button's own caption holds the state. Any caption other than these two leaves
        ' everything unchanged.
        If Button_display_receive.Text = "显示接收区" Then
            Button_display_receive.Text = "关闭接收区"
            ' flay_receive_arer is 55 while the area is open and 0 while it is closed. The form is
            ' resized to match: 308 high with the tab control at 274 when open, 137 with 114 when
            ' closed.
            flay_receive_arer = 55
            Me.Width = 543
            TabControl1.Height = 274
            Me.Height = 308
            ' Opening always starts from zero counts and an empty box, so what is shown starts
            ' fresh each time the area opens.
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
    ''' Sends a 0x5A frame with register bytes 0xCB 0x00 and zero data. It does this only when
    ''' PF_ALL lies in the accepted window.
    ''' </summary>
    Private Sub Button_phase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo ByeByeError '程序出错


        Dim crc_value As Integer
        Dim write_bytes(5) As Byte

        ' The window is strict: PF_ALL of exactly 4900 or 5100 shows the prompt and sends nothing.
        If PF_ALL > 4900 And PF_ALL < 5100 Then
            write_bytes(0) = select_addr_value '地址
            write_bytes(1) = &H5A    '功能码
            write_bytes(2) = &HCB   '寄存器高字节
            write_bytes(3) = &H0   '寄存器低字节
            write_bytes(4) = &H0   '数据   
            write_bytes(5) = &H0    '数据
            ' CRC16 receives the array and its upper bound, 5, before ReDim Preserve adds two
            ' slots. Indices 0 to 5 keep their values, and indices 6 and 7 take the checksum.
            crc_value = CRC16(write_bytes, UBound(write_bytes))
            ReDim Preserve write_bytes(7)
            ' The checksum goes low byte first. For example, 4660 (0x1234) puts 52 (0x34) at index
            ' 6 and 18 (0x12) at index 7.
            write_bytes(6) = crc_value Mod 256 '校验码低位
            write_bytes(7) = crc_value \ 256  '校验码高位
            SerialPort1.Write(write_bytes, 0, 8)
        Else
            MsgBox("请确保相位校准在60°或者0.5L", vbAbortRetryIgnore + vbYesNo, "提示")
        End If

        Exit Sub
' The empty handler ends the sub quietly. If the port is closed or the write fails, nothing is
' sent and nothing is shown.
ByeByeError:
    End Sub

    ''' <summary>
    ''' Builds one 8-byte frame with function code 0xCE, register byte 0xD4 and zero data. Its
    ''' handler re-raises the error, so the caller, not this sub, decides how to report a failed
    ''' write.
    ''' </summary>
    Sub send_init_progarm()
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim write_bytes(5) As Byte

        write_bytes(0) = select_addr_value '地址
        write_bytes(1) = &HCE    '功能码
        write_bytes(2) = &HD4   '寄存器高字节
        write_bytes(3) = &H0   '寄存器低字节
        write_bytes(4) = &H0   '数据   
        write_bytes(5) = &H0    '数据
        crc_value = CRC16(write_bytes, UBound(write_bytes))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = crc_value Mod 256 '校验码低位
        write_bytes(7) = crc_value \ 256  '校验码高位
        SerialPort1.Write(write_bytes, 0, 8)

        Exit Sub
ByeByeError:
        Err.Raise(Err.Number, Err.Source, Err.Description)
    End Sub
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo ByeByeError '程序出错

        Dim i As Byte
        Dim crc_value As Integer
        Dim write_bytes(5) As Byte
        Dim len As Byte

        len = MsgBox("兄弟你确定产品初始化，初始化后产品将需要重新调试", vbYesNo, "提示")

        ' Any answer other than Yes leaves the product untouched.
        If len = vbYes Then
            ' The same frame is sent five times (i = 0 to 4), 100 ms apart, with DoEvents keeping
            ' the form responsive. If one send fails, the re-raised error jumps to ByeByeError,
            ' the remaining sends are skipped and the form stays open.
            For i = 0 To 4
                send_init_progarm()

                Thread.Sleep(100)
                Application.DoEvents()
            Next i
            ' After a further 300 ms pause, frmmain.ListView1 is cleared and this form closes.
            ' This runs only when all five sends succeeded.
            Thread.Sleep(300)
            frmmain.ListView1.Clear()
            Me.Close()
        End If


        Exit Sub
ByeByeError:
        ' Only errors reach here. The description is shown and the form stays open.
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub

    ''' <summary>
    ''' Sends nothing unless the user answers Yes. Any error ends the sub without a message.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim write_bytes(22) As Byte
        Dim len As Integer

        len = MsgBox("您确定要清零吗", vbYesNo, "提示")

        If len = vbYes Then
            ' The frame writes 8 registers starting at 0x0037, as given by bytes 2 to 5. The byte
            ' count of 16 at index 6 matches 8 registers of 2 bytes each, and indices 7 to 22
            ' carry those 16 zero bytes.
            write_bytes(0) = select_addr_value '地址
            write_bytes(1) = &H10    '功能码
            write_bytes(2) = &H0   '寄存器高字节
            write_bytes(3) = &H37   '寄存器低字节
            write_bytes(4) = &H0   '数据   
            write_bytes(5) = &H8    '数据
            write_bytes(6) = &H10    '字节数
            write_bytes(7) = &H0   '数据
            write_bytes(8) = &H0   '数据
            write_bytes(9) = &H0   '数据   
            write_bytes(10) = &H0    '数据
            write_bytes(11) = &H0    '数据
            write_bytes(12) = &H0   '数据
            write_bytes(13) = &H0   '数据
            write_bytes(14) = &H0   '数据   
            write_bytes(15) = &H0    '数据
            write_bytes(16) = &H0    '数据
            write_bytes(17) = &H0   '数据
            write_bytes(18) = &H0   '数据
            write_bytes(19) = &H0   '数据   
            write_bytes(20) = &H0    '数据
            write_bytes(21) = &H0    '数据
            write_bytes(22) = &H0    '数据


            ' The CRC over indices 0 to 22 fills indices 23 and 24, so the frame is 25 bytes in
            ' all.
            crc_value = CRC16(write_bytes, UBound(write_bytes))
            ReDim Preserve write_bytes(24)
            write_bytes(23) = crc_value Mod 256 '校验码低位
            write_bytes(24) = crc_value \ 256  '校验码高位
            SerialPort1.Write(write_bytes, 0, 25)
        End If

        Exit Sub
ByeByeError:
    End Sub

    ''' <summary>
    ''' Sends an 8-byte 0x5A frame carrying 0xC8, 0x18, 0x18, 0x18 straight away. Unlike
    ''' Button_energy_Click, it asks for no confirmation, and errors pass silently.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim write_bytes(5) As Byte

        write_bytes(0) = select_addr_value '地址
        write_bytes(1) = &H5A    '功能码
        write_bytes(2) = &HC8   '寄存器高字节
        write_bytes(3) = &H18   '寄存器低字节
        write_bytes(4) = &H18   '数据   
        write_bytes(5) = &H18    '数据
        crc_value = CRC16(write_bytes, UBound(write_bytes))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = crc_value Mod 256 '校验码低位
        write_bytes(7) = crc_value \ 256  '校验码高位
        SerialPort1.Write(write_bytes, 0, 8)

        Exit Sub
ByeByeError:
    End Sub

    ''' <summary>
    ''' This handler and Button_gain0_Click send the same 0x5A frame to register bytes 0xCD 0x00.
    ''' They differ only in the last data byte: 1 here and 0 there.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim write_bytes(5) As Byte

        write_bytes(0) = select_addr_value '地址
        write_bytes(1) = &H5A    '功能码
        write_bytes(2) = &HCD   '寄存器高字节
        write_bytes(3) = &H0   '寄存器低字节
        write_bytes(4) = &H0   '数据   
        write_bytes(5) = &H1    '数据
        crc_value = CRC16(write_bytes, UBound(write_bytes))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = crc_value Mod 256 '校验码低位
        write_bytes(7) = crc_value \ 256  '校验码高位
        SerialPort1.Write(write_bytes, 0, 8)

        Exit Sub
ByeByeError:
    End Sub

    ''' <summary>
    ''' This is the 0 variant of Button_gain5_Click; the frame length and checksum placement are
    ''' identical.
    ''' </summary>
    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim write_bytes(5) As Byte

        write_bytes(0) = select_addr_value '地址
        write_bytes(1) = &H5A    '功能码
        write_bytes(2) = &HCD   '寄存器高字节
        write_bytes(3) = &H0   '寄存器低字节
        write_bytes(4) = &H0   '数据   
        write_bytes(5) = &H0    '数据
        crc_value = CRC16(write_bytes, UBound(write_bytes))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = crc_value Mod 256 '校验码低位
        write_bytes(7) = crc_value \ 256  '校验码高位
        SerialPort1.Write(write_bytes, 0, 8)

        Exit Sub
ByeByeError:
    End Sub

    ''' <summary>
    ''' Moving the caret to the end and scrolling on every change keeps the newest text visible as
    ''' lines are appended.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        RichTextBox_receive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Each of these six handlers stores a fixed value in harm_reg: 0x100, 0x140 and 0x180 for va,
    ''' vb and vc, then 0x200, 0x240 and 0x280 for ia, ib and ic, each step 0x40 (64) apart.
    ''' CheckedChanged also fires on uncheck, so harm_reg holds whatever the handler that ran last
    ''' wrote.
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
    ''' flay_display_static is 0 for the jt buttons and 1 for the dt buttons. Like the harm_reg
    ''' handlers, these run on uncheck as well as on check.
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

    Private Sub Button_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_range.Click
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim voltage_range As Integer
        Dim current_range As Integer
        Dim write_bytes(10) As Byte

        ' Val returns 0 for text with no leading number, so an empty box sends a range of 0 rather
        ' than raising an error.
        voltage_range = Val(TextBox_vrange.Text)
        current_range = Val(TextBox_irange.Text)

        ' The frame writes 2 registers starting at 0x0053, with a byte count of 4. The voltage
        ' range comes first and the current range second.
        write_bytes(0) = select_addr_value '地址
        write_bytes(1) = &H10    '功能码
        write_bytes(2) = &H0   '寄存器高字节
        write_bytes(3) = &H53   '寄存器低字节
        write_bytes(4) = &H0   '数据   
        write_bytes(5) = &H2    '数据
        write_bytes(6) = &H4    '字节数
        ' Register data is big-endian. For example, 2200 becomes 0x08, 0x98. A value outside 0 to
        ' 65535 overflows the Byte assignment, the error jumps to ByeByeError, which shows it, and
        ' nothing is sent.
        write_bytes(7) = voltage_range \ 256   '电压量程高
        write_bytes(8) = voltage_range Mod 256   '电压量程低
        write_bytes(9) = current_range \ 256    '电流量程高
        write_bytes(10) = current_range Mod 256   '电流量程低

        ' The CRC over indices 0 to 10 fills indices 11 and 12, making a 13-byte frame.
        crc_value = CRC16(write_bytes, UBound(write_bytes))
        ReDim Preserve write_bytes(12)
        write_bytes(11) = crc_value Mod 256 '校验码低位
        write_bytes(12) = crc_value \ 256  '校验码高位
        SerialPort1.Write(write_bytes, 0, 13)

        Exit Sub
ByeByeError:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_PC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton_PB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Zeroes the max, min and avg boxes for all 24 vi rows, then reseeds the matching arrays and
    ''' the scalar statistics. The calt_count box is rewritten from calt_all_count, so it shows the
    ''' target actually in use.
    ''' </summary>
    Private Sub Button_clr_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clr_zero.Click
        Dim len As Integer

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

        ' The arrays run from index 0 to 23, one entry per vi row. Each max seed here is -32767,
        ' which lies below any reading from -32766 upward.
        For len = 0 To 23
            max_vi_value(len) = -32767
            min_vi_value(len) = 32767
            avg_vi_value(len) = 0
            all_vi_value(len) = 0
        Next len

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
    ''' This is the handler wired to CheckBox_en_calt_count. It accepts 10 to 3000000, strictly
    ''' above 9 and below 3000001, so 3000000 passes and 3000001 resets to 10 with the prompt. Val
    ''' and the rounding into the Integer behave as in the handler above.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        If CheckBox_en_calt_count.Checked Then
            Dim len As Integer


            len = Val(TextBox_calt_count.Text)

            If (len > 9 And len < 3000001) Then
                calt_all_count = len
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到3000000之间！", vbAbortRetryIgnore + vbYesNo, "提示")
            End If

            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' Reseeds the 24 vi entries, with max seeds of 0, and the scalar statistics. calt_count is
        ' left unchanged by this handler.
        Dim j As Integer
        For j = 0 To 23
            max_vi_value(j) = 0
            min_vi_value(j) = 32767
            avg_vi_value(j) = 0
            all_vi_value(j) = 0
        Next j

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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo ByeByeError '程序出错

        Dim crc_value As Integer
        Dim write_bytes(5) As Byte
        Dim xiuzheng As Integer

        ' InputBox returns text that is converted to Integer. Cancel returns an empty string,
        ' which fails conversion, jumps to ByeByeError and sends nothing.
        xiuzheng = InputBox("请输入额定值的百分比", "请输入校准值，最大额定值的100%", 50)

        ' The percentage is scaled by 100. The default 50 becomes 5000 (0x1388), sent as 0x13 then
        ' 0x88 in bytes 4 and 5. Entries above 655 push the high byte past 255; for example, 656
        ' gives 65600 and a high byte of 256. A negative entry makes the low byte negative. Either
        ' case overflows the Byte assignment, so nothing is sent.
        xiuzheng = xiuzheng * 100

        write_bytes(0) = select_addr_value '地址
        write_bytes(1) = &HCE    '功能码
        write_bytes(2) = &HC3   '寄存器高字节
        write_bytes(3) = &H0   '寄存器低字节
        write_bytes(4) = xiuzheng \ 256   '数据   
        write_bytes(5) = xiuzheng Mod 256    '数据
        crc_value = CRC16(write_bytes, UBound(write_bytes))
        ReDim Preserve write_bytes(7)
        write_bytes(6) = crc_value Mod 256 '校验码低位
        write_bytes(7) = crc_value \ 256  '校验码高位
        SerialPort1.Write(write_bytes, 0, 8)

        Exit Sub
' Errors end the sub without a message, so a rejected entry leaves the device unchanged and the
' user is not told.
ByeByeError:
    End Sub
End Class
