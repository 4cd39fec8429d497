' Builds eight-byte command frames for the device selected by select_addr_value, writes them to
' SerialPort1, and keeps the harmonic and energy display choices in form-level state. Each frame
' is the address byte, five command bytes, then a CRC from CRC16 stored low byte first. The init,
' clear-energy, energy-register and gain commands all use this layout and differ only in their
' command bytes. Radio buttons set harm_reg and the GroupBox_har caption, or set
' flay_display_static to 0 or 1. The receive box scrolls itself to its newest text.
Imports Microsoft.VisualBasic.ControlChars
Imports System.IO.Ports
Imports Microsoft.VisualBasic

Partial Public Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

#Region "组件成员定义"
#End Region


    ''' <summary>
    ''' Builds the six-byte init frame (address, then &amp;HAE &amp;HDC &amp;H00 &amp;H00 &amp;H00),
    ''' appends a two-byte CRC and sends all eight bytes. Any error, such as a closed port, jumps to
    ''' err and the error message is shown to the user.
    ''' </summary>
    Sub send_init_progarm()
        On Error GoTo err
        Dim crc As Integer
        Dim send_buf(5) As Byte
        send_buf(0) = select_addr_value
        send_buf(1) = &HAE
        send_buf(2) = &HDC
        send_buf(3) = &H0
        send_buf(4) = &H0
        send_buf(5) = &H0
        ' CRC16 gets the six-byte buffer before it is grown, with UBound(send_buf) = 5 as its
        ' second argument, so the checksum depends only on the address and the five command bytes.
        crc = CRC16(send_buf, UBound(send_buf))
        ' Preserve keeps the six bytes already written; without it ReDim would zero them and the
        ' frame would go out as zeros plus CRC.
        ReDim Preserve send_buf(7)
        ' Low byte first: a CRC of &H1234 (4660) gives 4660 Mod 256 = &H34 at index 6 and 4660 \
        ' 256 = &H12 at index 7.
        send_buf(6) = crc Mod 256
        send_buf(7) = crc \ 256
        SerialPort1.Write(send_buf, 0, 8)
        Exit Sub
err:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub
#Region "产品初始化设置"

    ''' <summary>
    ''' After a Yes, sends the init frame five times, 100 ms apart. Sleep blocks the UI thread, so
    ''' DoEvents lets the form repaint between sends. send_init_progarm catches its own errors, so a
    ''' failing port shows a message on each pass and the loop still runs all five times.
    ''' </summary>
    Private Sub Button_init_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo err
        Dim i As Byte
        Dim warrning As Byte
        Dim send_buf(5) As Byte
        ' MsgBox returns vbYes (6) or vbNo (7), and both fit in the Byte.
        warrning = MsgBox("产品初始化，初始化后产品将需要重新调试", vbYesNo, "提示")
        If warrning = vbYes Then
            For i = 0 To 4
                send_init_progarm()
                Threading.Thread.Sleep(100)
                Application.DoEvents()
            Next
        End If
err:
    End Sub

#End Region

#Region "电能清零设置"

    '*******************************************************************************
    '*
    '* 描述：电能清零
    '* 参数：单片机地址
    '* 返回：无
    '*
    '********************************************************************************
    '
    Private Sub Button_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_energy.Click
        ' The clear-energy frame is 06 00 FF AA 55 after the address, framed like the init
        ' command. A serial error skips the send and shows the error message.
        On Error GoTo err
        Dim crc_gal As Integer
        Dim warrning As Integer
        Dim send_buf(5) As Byte
        warrning = MsgBox("您确定要清零吗", vbYesNo, "提示")
        If warrning = vbYes Then
            send_buf(0) = select_addr_value
            send_buf(1) = &H6
            send_buf(2) = &H0
            send_buf(3) = &HFF
            send_buf(4) = &HAA
            send_buf(5) = &H55
            ' Same framing as send_init_progarm: CRC over indexes 0 to 5, then the buffer grows to
            ' eight bytes with the CRC low byte first.
            crc_gal = CRC16(send_buf, UBound(send_buf))
            ReDim Preserve send_buf(7)
            send_buf(6) = crc_gal Mod 256
            send_buf(7) = crc_gal \ 256
            SerialPort1.Write(send_buf, 0, 8)
        End If
        Exit Sub

err:
        MsgBox(Err.Description, vbOKOnly, "提示")
    End Sub

#End Region

#Region "电能寄存器清零发送内部代码"

    '*******************************************************************************
    '*
    '* 描述：清除电能寄存器
    '*
    '* 参数：单片机地址
    '*
    '* 描述：发送命令清除电能寄存器
    '*
    '* 返回：无
    '*
    '********************************************************************************
    '
    Private Sub Button_init_energy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sends command bytes 5A C8 18 18 18 at once, with no confirmation prompt, unlike the
        ' clear-energy button. On a serial error it jumps to err, which ends the method without
        ' any message.
        On Error GoTo err
        Dim crc_gal As Integer
        Dim send_buf(5) As Byte
        send_buf(0) = select_addr_value
        send_buf(1) = &H5A
        send_buf(2) = &HC8
        send_buf(3) = &H18
        send_buf(4) = &H18
        send_buf(5) = &H18
        crc_gal = CRC16(send_buf, UBound(send_buf))
        ReDim Preserve send_buf(7)
        send_buf(6) = crc_gal Mod 256
        send_buf(7) = crc_gal \ 256
        SerialPort1.Write(send_buf, 0, 8)
err:
    End Sub

#End Region

#Region "5倍隔离增益"
    ''' <summary>
    ''' Sends 5A CD 00 00 01. It differs from the frame of Button_gain0_Click only in its last byte.
    ''' Errors end the method silently.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo err
        Dim crc_gal As Integer
        Dim send_buf(5) As Byte
        send_buf(0) = select_addr_value
        send_buf(1) = &H5A
        send_buf(2) = &HCD
        send_buf(3) = &H0
        send_buf(4) = &H0
        send_buf(5) = &H1
        crc_gal = CRC16(send_buf, UBound(send_buf))
        ReDim Preserve send_buf(7)
        send_buf(6) = crc_gal Mod 256
        send_buf(7) = crc_gal \ 256
        SerialPort1.Write(send_buf, 0, 8)
err:
    End Sub

#End Region

#Region "0倍隔离增益"
    ''' <summary>
    ''' Same frame as Button_gain5_Click but with last byte 00.
    ''' </summary>
    Private Sub Button_gain0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo err
        Dim crc_gal As Integer
        Dim send_buf(5) As Byte
        send_buf(0) = select_addr_value
        send_buf(1) = &H5A
        send_buf(2) = &HCD
        send_buf(3) = &H0
        send_buf(4) = &H0
        send_buf(5) = &H0
        crc_gal = CRC16(send_buf, UBound(send_buf))
        ReDim Preserve send_buf(7)
        send_buf(6) = crc_gal Mod 256
        send_buf(7) = crc_gal \ 256
        SerialPort1.Write(send_buf, 0, 8)
err:
    End Sub

#End Region

#Region "默认接收框滚动条拉到最后"

    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        ' The caret has to be at the end before ScrollToCaret, because that call scrolls to
        ' wherever the caret is. Because this runs on every text change, newly added text stays in
        ' view.
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length  '//设置插入光标到文本结尾
        RichTextBox_receive.ScrollToCaret()                                   '//滚动到当前光标所在位置
    End Sub

#End Region

#Region "选择谐波显示相位"
    ''' <summary>
    ''' The six first-set choices store start values &amp;H1DC, &amp;H1F1, &amp;H206, &amp;H21B,
    ''' &amp;H230, &amp;H245 in harm_reg. Each is 21 (&amp;H15) above the one before; for example
    ''' &amp;H1F1 = 497 = 476 + 21. CheckedChanged is raised when a button becomes checked and again
    ''' when it becomes unchecked, and these handlers do not test Checked.
    ''' </summary>
    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harva.CheckedChanged
        GroupBox_har.Text = "A1相电压谐波分量（%）"
        harm_reg = &H1DC
    End Sub
    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harvb.CheckedChanged
        GroupBox_har.Text = "B1相电压谐波分量（%）"
        harm_reg = &H1F1
    End Sub
    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harvc.CheckedChanged
        GroupBox_har.Text = "C1相电压谐波分量（%）"
        harm_reg = &H206
    End Sub
    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_haria.CheckedChanged
        GroupBox_har.Text = "A1相电流谐波分量（%）"
        harm_reg = &H21B
    End Sub
    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_harib.CheckedChanged
        GroupBox_har.Text = "B1相电流谐波分量（%）"
        harm_reg = &H230
    End Sub
    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_haric.CheckedChanged
        GroupBox_har.Text = "C1相电流谐波分量（%）"
        harm_reg = &H245
    End Sub

#End Region

#Region "静态电能"
    ''' <summary>
    ''' Three pairs of buttons (jt/dt, jt2/dt2, jt3/dt3) share this one flag. Each jt button sets 0
    ''' and each dt button sets 1, so the last button changed on any page decides the value for all
    ''' of them.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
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
#End Region

#Region ""
    ''' <summary>
    ''' The second set continues the 21-step spacing from the first set: &amp;H245 + 21 = &amp;H25A,
    ''' then up to &amp;H2C3 for the C2 current.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        GroupBox_har.Text = "A2相电压谐波分量（%）"
        harm_reg = &H25A
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        GroupBox_har.Text = "B2相电压谐波分量（%）"
        harm_reg = &H26F
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        GroupBox_har.Text = "C2相电压谐波分量（%）"
        harm_reg = &H284
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        GroupBox_har.Text = "A2相电流谐波分量（%）"
        harm_reg = &H299
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        GroupBox_har.Text = "B2相电流谐波分量（%）"
        harm_reg = &H2AE
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        GroupBox_har.Text = "C2相电流谐波分量（%）"
        harm_reg = &H2C3
    End Sub


#End Region


    ''' <summary>
    ''' This handler and GroupBox9_Enter have empty bodies, so clicking the tab page or entering the
    ''' group box does nothing.
    ''' </summary>
    Private Sub TabPage_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_show.Click

    End Sub

    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter

    End Sub

    ''' <summary>
    ''' A delegate type for methods that take one String and return nothing.
    ''' </summary>
    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

End Class
