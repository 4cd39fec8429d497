' Button handlers send fixed eight-byte commands to the device at select_addr_value over
' SerialPort1. Each builds six bytes (address, a command byte, four data bytes), appends CRC16 of
' them low byte first, and writes all eight at once. Errors in the sending handlers jump to
' ERR_PROC unreported, so a failed write just sends nothing. Some commands follow a
' send_mima_progarm or send_mima_progarm22 frame, and two pause Timer1 while they run.
Partial Public Class HP08
    Inherits System.Windows.Forms.Form

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)     ' 刷新文本框的委托（多线程使用）
    ''' <summary>
    ''' Delay handed to TimeDelay before the zero-mask command is sent.
    ''' </summary>
    Dim autosend_time As Integer

    Private Sub TextBox_vrange_TextChanged(sender As Object, e As EventArgs) Handles TextBox_vrange.TextChanged
        ' A value typed only into TextBox_irange is overwritten the next time TextBox_vrange
        ' changes.
        TextBox_irange.Text = TextBox_vrange.Text
    End Sub
    Public Sub send_mima_progarm22()
        On Error GoTo ERR_PROC
        Dim crc As Integer
        Dim k1(5) As Byte
        k1(0) = select_addr_value
        k1(1) = 6
        k1(2) = &H0
        k1(3) = &H9
        k1(4) = &H12
        k1(5) = &H34
        ' The last index (5) is passed, so the CRC covers all six bytes before the two CRC bytes
        ' are appended.
        crc = CRC16(k1, UBound(k1))
        ReDim Preserve k1(7)
        ' Low byte first: a CRC of &H1234 gives k1(6)=&H34 and k1(7)=&H12.
        k1(6) = crc Mod 256
        k1(7) = crc \ 256
        SerialPort1.Write(k1, 0, 8)

ERR_PROC:
    End Sub

    Private Sub Button_IP_INIT_Click(sender As Object, e As EventArgs) Handles Button_IP_INIT.Click '进入防读卡
        On Error GoTo ERR_PROC
        ' send_mima_progarm22 traps its own errors, so a failed write there does not stop this
        ' second frame.
        send_mima_progarm22()
        TimeDelay(1000)
        Dim crc As Integer
        Dim k1(5) As Byte
        k1(0) = select_addr_value
        k1(1) = &H5A
        k1(2) = &HD7
        k1(3) = &H0
        k1(4) = &H12
        k1(5) = &H34
        crc = CRC16(k1, UBound(k1))
        ReDim Preserve k1(7)
        k1(6) = crc Mod 256
        k1(7) = crc \ 256
        SerialPort1.Write(k1, 0, 8)
ERR_PROC:
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click    '重初始化
        On Error GoTo ERR_PROC
        Dim crc As Integer
        Dim k1(5) As Byte
        k1(0) = select_addr_value
        k1(1) = 6
        k1(2) = &H0
        k1(3) = &H64
        k1(4) = 0
        ' The value 0 here versus 1 in Button5_Click is the only difference between the two
        ' commands.
        k1(5) = 0
        crc = CRC16(k1, UBound(k1))
        ReDim Preserve k1(7)
        k1(6) = crc Mod 256
        k1(7) = crc \ 256
        SerialPort1.Write(k1, 0, 8)
ERR_PROC:
    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click    '霍尔冲正
        On Error GoTo ERR_PROC
        Dim crc As Integer
        Dim k1(5) As Byte
        k1(0) = select_addr_value
        k1(1) = 6
        k1(2) = &H0
        k1(3) = &H64
        k1(4) = 0
        k1(5) = 1
        crc = CRC16(k1, UBound(k1))
        ReDim Preserve k1(7)
        k1(6) = crc Mod 256
        k1(7) = crc \ 256
        SerialPort1.Write(k1, 0, 8)
ERR_PROC:
    End Sub

    Private Sub Button_phase_Click_1(sender As Object, e As EventArgs) Handles Button_phase.Click
        On Error GoTo ERR_PROC
        Dim crc As Integer
        Dim k1(5) As Byte
        k1(0) = select_addr_value
        k1(1) = &HCE
        k1(2) = &HCB
        k1(3) = 0
        k1(4) = 0
        k1(5) = 0
        crc = CRC16(k1, UBound(k1))
        ReDim Preserve k1(7)
        k1(6) = crc Mod 256
        k1(7) = crc \ 256
        SerialPort1.Write(k1, 0, 8)
ERR_PROC:
    End Sub

    Private Sub Button_CUT_ZERO_Click(sender As Object, e As EventArgs) Handles Button_CUT_ZERO.Click
        On Error GoTo ERR_PROC
        Dim crc As Integer
        Dim k1(5) As Byte
        ' Timer1 stays off through the prompt and send, and is turned back on at ERR_PROC whether
        ' or not the write succeeds.
        Timer1.Enabled = False
        TimeDelay(autosend_time)
        TextBoxRecieve.Text = ""
        send_mima_progarm()
        Dim jqpb As Integer
        ' Non-numeric text or Cancel (empty text) fails the Integer conversion and jumps to
        ' ERR_PROC without sending.
        jqpb = InputBox("请输入零点屏蔽值", "请输入输入零点屏蔽值", 50)
        k1(0) = select_addr_value
        k1(1) = 6
        k1(2) = &H0
        k1(3) = &H4E
        ' High byte first, so 300 gives k1(4)=1 and k1(5)=44; a value above 65535 or below 0
        ' overflows Byte and aborts the send.
        k1(4) = jqpb \ 256
        k1(5) = jqpb Mod 256
        crc = CRC16(k1, UBound(k1))
        ReDim Preserve k1(7)
        k1(6) = crc Mod 256
        k1(7) = crc \ 256
        SerialPort1.Write(k1, 0, 8)
ERR_PROC:
        Timer1.Enabled = True
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        On Error GoTo ERR_PROC
        Dim crc, xs As Integer
        Dim k1(5) As Byte
        Timer1.Enabled = False
        ' Timer1 is already off, so no Tick fires while the dialog is open.
        xs = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        ' On No nothing is sent, but Timer1 is still re-enabled.
        If xs = vbYes Then
            k1(0) = select_addr_value
            k1(1) = 6
            k1(2) = &H0
            k1(3) = &HE0
            k1(4) = 0
            k1(5) = 0
            crc = CRC16(k1, UBound(k1))
            ReDim Preserve k1(7)
            k1(6) = crc Mod 256
            k1(7) = crc \ 256
            SerialPort1.Write(k1, 0, 8)
        End If
        Timer1.Enabled = True
ERR_PROC:
    End Sub

    Private Sub TextBox39_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Q5.TextChanged

    End Sub
End Class
