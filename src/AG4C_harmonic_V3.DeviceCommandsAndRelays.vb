' Builds eight-byte command frames and writes them to the device on SerialPort1, and records
' radio-button choices in form fields. Each sender fills six bytes: the address from
' select_addr_value, a command byte, then four data bytes. It appends the CRC16 result low byte
' first and writes all eight bytes. On an error, control jumps to a label at the end of the
' method. The relay handlers switch Timer1 off around a TimeDelay(500) call before sending, and
' the radio-button handlers only set harm_reg, flay_display_static or the GroupBox_har caption.
Imports System.IO.Ports
Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal [text] As String)

    Public Sub send_init_progarm()

        ' Any error, such as a closed port or a CRC2 value above 65535 overflowing a Byte, jumps
        ' to the label at the end. The frame is then not sent, and the error is shown to the
        ' user.
        On Error GoTo send_init_progarm_err

        ' The array starts with indices 0 to 5, so CRC16 sees only the six payload bytes, and
        ' UBound passes 5 as its second argument.
        Dim CRC2 As Integer, readData_132(5) As Byte

        '初始化动态校表


        readData_132(0) = select_addr_value
        readData_132(1) = &HAE
        readData_132(2) = &HDC
        readData_132(3) = 0
        readData_132(4) = 0
        readData_132(5) = 0


        CRC2 = CRC16(readData_132, UBound(readData_132))
        ' ReDim Preserve grows the array to eight bytes and keeps bytes 0 to 5, so the checksum
        ' can be added after the payload.
        ReDim Preserve readData_132(7)
        ' The checksum goes low byte first: CRC2 = 4660 (&H1234) gives byte 6 = &H34 and byte 7 =
        ' &H12.
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        ' Writes eight bytes from offset 0, which is the whole frame including both checksum
        ' bytes.
        SerialPort1.Write(readData_132, 0, 8)
        '  发送读数据数组 发送的字节数组，设备内部缓冲区写入开始的偏移量，发送字节数


        Exit Sub
send_init_progarm_err:
        MsgBox(Err.Description, vbExclamation, "提示")
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends the initialisation frame five times. If the user declines,
    ''' nothing is written.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click

        On Error GoTo Button_init_Click_err

        Dim y As Byte
        Dim readData_132(5) As Byte
        ' The MsgBox result is stored in a Byte, and only vbYes goes on to send.
        y = MsgBox("产品初始化，初始化后产品将需要重新调试", vbYesNo, "提示")
        If (y = vbYes) Then

            ' y is reused as the loop counter, so 0 to 4 gives five sends. send_init_progarm
            ' catches its own errors, so a failed pass does not end the loop, and each failed pass
            ' shows its own message box.
            For y = 0 To 4
                send_init_progarm()
                ' Waits 100 ms between frames. DoEvents then lets the form handle queued messages
                ' before the next send.
                Threading.Thread.Sleep(100)
                Application.DoEvents()
            Next y
        End If

' This label has no statement after it, so an error here ends the handler without any message. The
' normal path also falls through to it.
Button_init_Click_err:
    End Sub


    ''' <summary>
    ''' Writes a frame only after the user confirms. Command byte &amp;H06 is followed by the bytes
    ''' 00 FF and AA 55. Declining sends nothing.
    ''' </summary>
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click


        On Error GoTo Button_energy_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte, y As Integer

        y = MsgBox("您确定要清零吗", vbYesNo, "提示")

        If (y = vbYes) Then
            readData_132(0) = select_addr_value
            readData_132(1) = &H6
            readData_132(2) = 0
            readData_132(3) = &HFF
            readData_132(4) = &HAA
            readData_132(5) = &H55
            CRC2 = CRC16(readData_132, UBound(readData_132))
            ReDim Preserve readData_132(7)
            readData_132(6) = CRC2 Mod 256
            readData_132(7) = CRC2 \ 256

            SerialPort1.Write(readData_132, 0, 8)
        End If

        '  发送读数据数组 发送的字节数组，设备内部缓冲区写入开始的偏移量，发送字节数

        Exit Sub
Button_energy_Click_err:
        MsgBox(Err.Description, vbExclamation, "提示")
    End Sub

    ''' <summary>
    ''' Sends command &amp;H5A with data byte &amp;HC8 and three bytes of &amp;H18 without asking
    ''' first. Any error is dropped at the label.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo Button_init_energy_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        readData_132(0) = select_addr_value
        readData_132(1) = &H5A
        readData_132(2) = &HC8
        readData_132(3) = &H18  'A通道有功满码度 （每个通道都是0.24转 337.5）
        readData_132(4) = &H18
        readData_132(5) = &H18


        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)


Button_init_energy_Click_err:
    End Sub

    ''' <summary>
    ''' Gives the same frame as Button_gain0_Click except for the last data byte: 1 here, 0 there.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo Button_gain5_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        readData_132(0) = select_addr_value
        readData_132(1) = &H5A
        readData_132(2) = &HCD
        readData_132(3) = 0
        readData_132(4) = 0     'A,B,C通道增益校正
        readData_132(5) = 1


        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)

Button_gain5_Click_err:
    End Sub

    ''' <summary>
    ''' Gives the same frame as Button_gain5_Click except for the last data byte, which is 0 instead
    ''' of 1.
    ''' </summary>
    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error GoTo Button_gain0_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        readData_132(0) = select_addr_value
        readData_132(1) = &H5A
        readData_132(2) = &HCD
        readData_132(3) = 0
        readData_132(4) = 0     'A,B,C通道增益校正
        readData_132(5) = 0


        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)

Button_gain0_Click_err:
    End Sub

    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        '有数据时自动显示最后一行
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length
        ' ScrollToCaret scrolls to wherever SelectionStart points, so putting the start at
        ' Text.Length first keeps the newest text in view.
        RichTextBox_receive.ScrollToCaret()
    End Sub


    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harva.CheckedChanged
        ' Each harmonic button sets the caption and a harm_reg value. The values step by 21
        ' through A1, B1 and C1 voltage, A1, B1 and C1 current, then the same six for set 2: 476 +
        ' 21 × 11 = 707 for C2 current.
        GroupBox_har.Text = "A1相电压谐波分量（%）"
        harm_reg = 476
    End Sub

    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harvb.CheckedChanged
        GroupBox_har.Text = "B1相电压谐波分量（%）"
        harm_reg = 497
    End Sub

    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harvc.CheckedChanged
        GroupBox_har.Text = "C1相电压谐波分量（%）"
        harm_reg = 518
    End Sub

    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_haria.CheckedChanged
        GroupBox_har.Text = "A1相电流谐波分量（%）"
        harm_reg = 539
    End Sub

    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harib.CheckedChanged
        GroupBox_har.Text = "B1相电流谐波分量（%）"
        harm_reg = 560
    End Sub

    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_haric.CheckedChanged
        GroupBox_har.Text = "C1相电流谐波分量（%）"
        harm_reg = 581
    End Sub

    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        ' The three jt buttons set flay_display_static to 0 and the three dt buttons set it to 1.
        ' All six write the same field, so the last change from any pair decides its value.
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt2.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt2.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_dt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt3.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_jt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt3.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ' This starts the second set at 602, which is 21 past 581 for C1 current, so the spacing
        ' of 21 holds across both sets.
        GroupBox_har.Text = "A2相电压谐波分量（%）"
        harm_reg = 602
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        GroupBox_har.Text = "B2相电压谐波分量（%）"
        harm_reg = 623
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        GroupBox_har.Text = "C2相电压谐波分量（%）"
        harm_reg = 644
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        GroupBox_har.Text = "A2相电流谐波分量（%）"
        harm_reg = 665
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        GroupBox_har.Text = "B2相电流谐波分量（%）"
        harm_reg = 686
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        GroupBox_har.Text = "C2相电流谐波分量（%）"
        harm_reg = 707
    End Sub

    Private Sub TabPage_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_show.Click

    End Sub

    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter

    End Sub

    ''' <summary>
    ''' Sends the relay 2 "on" frame: command &amp;H06, register bytes 00 5D, and value FF 00.
    ''' </summary>
    Private Sub Button_realay2_on_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_realay2_on.Click

        On Error GoTo Button_realay2_on_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        ' Timer1 is off while TimeDelay(500) runs and is enabled again before the frame is built
        ' and written.
        Timer1.Enabled = False
        Call TimeDelay(500)
        Timer1.Enabled = True

        readData_132(0) = select_addr_value
        readData_132(1) = &H6
        readData_132(2) = &H0
        ' The second register byte selects the relay: &H5D for relay 2, &H5E for relay 3 and &H5F
        ' for relay 4.
        readData_132(3) = &H5D
        ' FF in this byte means on. The matching off handler sends 00 here, and the other bytes
        ' stay the same.
        readData_132(4) = &HFF
        readData_132(5) = &H0

        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256
        SerialPort1.Write(readData_132, 0, 8)

' An error jumps here and ends the handler without any message, so a failed write is not reported.
Button_realay2_on_Click_err:
    End Sub

    ''' <summary>
    ''' Sends the same frame as the relay 2 on handler, but with value bytes 00 00.
    ''' </summary>
    Private Sub Button_realay2_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_realay2_off.Click

        On Error GoTo Button_realay2_off_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        Timer1.Enabled = False
        Call TimeDelay(500)
        Timer1.Enabled = True

        readData_132(0) = select_addr_value
        readData_132(1) = &H6
        readData_132(2) = &H0
        readData_132(3) = &H5D
        readData_132(4) = 0
        readData_132(5) = &H0

        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)

Button_realay2_off_Click_err:
    End Sub

    ''' <summary>
    ''' Handles Button_realay3_on despite its name, and its error label is named Button2_Click_err.
    ''' It sends register 00 5E with value FF 00.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_realay3_on.Click


        On Error GoTo Button2_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        Timer1.Enabled = False
        Call TimeDelay(500)
        Timer1.Enabled = True

        readData_132(0) = select_addr_value
        readData_132(1) = &H6
        readData_132(2) = &H0
        readData_132(3) = &H5E
        readData_132(4) = &HFF
        readData_132(5) = &H0

        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)

Button2_Click_err:
    End Sub

    ''' <summary>
    ''' Sends relay 3 off: register 00 5E with value 00 00, after the same Timer1 and TimeDelay(500)
    ''' sequence.
    ''' </summary>
    Private Sub Button_realay3_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_realay3_off.Click

        On Error GoTo Button_realay3_off_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        Timer1.Enabled = False
        Call TimeDelay(500)
        Timer1.Enabled = True

        readData_132(0) = select_addr_value
        readData_132(1) = &H6
        readData_132(2) = &H0
        readData_132(3) = &H5E
        readData_132(4) = 0
        readData_132(5) = &H0

        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)
Button_realay3_off_Click_err:
    End Sub

    ''' <summary>
    ''' Sends relay 4 off: register 00 5F with value 00 00.
    ''' </summary>
    Private Sub Button_realay4_off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_realay4_off.Click

        On Error GoTo Button_realay4_off_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        Timer1.Enabled = False
        Call TimeDelay(500)
        Timer1.Enabled = True

        readData_132(0) = select_addr_value
        readData_132(1) = &H6
        readData_132(2) = &H0
        readData_132(3) = &H5F
        readData_132(4) = 0
        readData_132(5) = &H0

        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        ' Like the other relay senders, it writes the whole eight-byte frame, and errors go to the
        ' silent label below.
        SerialPort1.Write(readData_132, 0, 8)

Button_realay4_off_Click_err:
    End Sub

    ''' <summary>
    ''' Sends relay 4 on: register 00 5F with value FF 00. It pauses with Timer1 off first, like the
    ''' other relay handlers.
    ''' </summary>
    Private Sub Button_realay4_on_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_realay4_on.Click

        On Error GoTo Button_realay4_on_Click_err

        Dim CRC2 As Integer, readData_132(5) As Byte

        Timer1.Enabled = False
        Call TimeDelay(500)
        Timer1.Enabled = True

        readData_132(0) = select_addr_value
        readData_132(1) = &H6
        readData_132(2) = &H0
        readData_132(3) = &H5F
        readData_132(4) = &HFF
        readData_132(5) = &H0

        CRC2 = CRC16(readData_132, UBound(readData_132))
        ReDim Preserve readData_132(7)
        readData_132(6) = CRC2 Mod 256
        readData_132(7) = CRC2 \ 256

        SerialPort1.Write(readData_132, 0, 8)

Button_realay4_on_Click_err:
    End Sub

End Class
