' Builds fixed 8-byte command frames for the device chosen by select_addr_value and writes them to
' SerialPort1. Each frame is the address, a function code and four data bytes, followed by a CRC16
' sent low byte first. The button handlers each send one frame. Button_IP_INIT_Click first sends
' the frame from send_mima_progarm22, pauses, then sends its own. Any error while building or
' writing a frame is swallowed by the handler's err label, and the text in TextBox_vrange is
' copied into TextBox_irange.
Partial Public Class ZP08
    Inherits System.Windows.Forms.Form

    '设置输出密码
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any runtime error, such as writing to a closed port, jumps to err and leaves the Sub
        ' quietly, so nothing is shown and nothing is retried.
        On Error GoTo err
        Dim Bufferout As Byte
        Dim sendbuff(5) As Byte
        Dim sendbufflen As Integer
        Dim vs(3) As Double
        sendbuff(0) = select_addr_value  '地址
        sendbuff(1) = &HCE   '功能码
        sendbuff(2) = &HC4     '数据开始
        sendbuff(3) = 0
        sendbuff(4) = 0
        sendbuff(5) = Bufferout

        ' The CRC covers the six bytes already filled. If CRC16 returned &H1234 (4660), then 4660
        ' Mod 256 gives &H34 for byte 6 and 4660 \ 256 gives &H12 for byte 7, so the low byte goes
        ' first.
        sendbufflen = CRC16(sendbuff, UBound(sendbuff))
        ' Preserve keeps bytes 0 to 5 and adds the two CRC slots, giving the 8 bytes that Write
        ' sends.
        ReDim Preserve sendbuff(7)
        sendbuff(6) = sendbufflen Mod 256
        sendbuff(7) = sendbufflen \ 256
        SerialPort1.Write(sendbuff, 0, 8)
        Exit Sub
err:
    End Sub

    Private Sub TabPage_maxmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_maxmin.Click

    End Sub

    Private Sub GroupBox_VI9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox_VI9.Enter

    End Sub

    Private Sub Label69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click

    End Sub

    Private Sub TextBox_calt_count_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_calt_count.TextChanged

    End Sub

    Private Sub TextBox_vrange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vrange.TextChanged
        ' Every edit to the voltage range box is copied straight into the current range box,
        ' overwriting whatever that box held.
        TextBox_irange.Text = TextBox_vrange.Text
    End Sub

    ''' <summary>
    ''' Sends function &amp;H6 with data bytes 00 09 12 34. It is Public and is also called by
    ''' Button_IP_INIT_Click before that handler's own frame.
    ''' </summary>
    Public Sub send_mima_progarm22()
        On Error GoTo err
        Dim sendbuff(5) As Byte
        Dim sendbufflen As Integer
        sendbuff(0) = select_addr_value  '地址
        sendbuff(1) = &H6   '功能码
        sendbuff(2) = &H0     '数据开始
        sendbuff(3) = &H9 '数据
        sendbuff(4) = &H12
        sendbuff(5) = &H34
        sendbufflen = CRC16(sendbuff, UBound(sendbuff))
        ReDim Preserve sendbuff(7)
        sendbuff(6) = sendbufflen Mod 256
        sendbuff(7) = sendbufflen \ 256
        SerialPort1.Write(sendbuff, 0, 8)
        Exit Sub
err:
    End Sub

    Private Sub Button_IP_INIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_IP_INIT.Click
        On Error GoTo err
        Dim sendbufflen As Integer
        Dim sendbuff(5) As Byte
        send_mima_progarm22()
        ' The &H5A frame is written only after the frame above has gone out and this 1000 pause
        ' has passed.
        TimeDelay(1000)
        sendbuff(0) = select_addr_value  '地址
        sendbuff(1) = &H5A   '功能码
        sendbuff(2) = &HD7     '数据开始
        sendbuff(3) = &H0
        sendbuff(4) = &H12
        sendbuff(5) = &H34
        sendbufflen = CRC16(sendbuff, UBound(sendbuff))
        ReDim Preserve sendbuff(7)
        sendbuff(6) = sendbufflen Mod 256
        sendbuff(7) = sendbufflen \ 256
        SerialPort1.Write(sendbuff, 0, 8)
err:
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error GoTo err
        Dim sendbufflen As Integer
        Dim sendbuff(5) As Byte
        sendbuff(0) = select_addr_value  '地址
        sendbuff(1) = &H6   '功能码
        sendbuff(2) = &H0     '数据开始
        ' Button6 and Button5 send the same function &H6 frame for 00 64. They differ only in the
        ' last data byte, 0 here and 1 in Button5.
        sendbuff(3) = &H64 '数据
        sendbuff(4) = &H0
        sendbuff(5) = &H0
        sendbufflen = CRC16(sendbuff, UBound(sendbuff))
        ReDim Preserve sendbuff(7)
        sendbuff(6) = sendbufflen Mod 256
        sendbuff(7) = sendbufflen \ 256
        SerialPort1.Write(sendbuff, 0, 8)
        Exit Sub
err:
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error GoTo err
        Dim sendbufflen As Integer
        Dim sendbuff(5) As Byte
        sendbuff(0) = select_addr_value  '地址
        sendbuff(1) = &H6   '功能码
        sendbuff(2) = &H0     '数据开始
        sendbuff(3) = &H64 '数据
        sendbuff(4) = &H0
        sendbuff(5) = &H1
        sendbufflen = CRC16(sendbuff, UBound(sendbuff))
        ReDim Preserve sendbuff(7)
        sendbuff(6) = sendbufflen Mod 256
        sendbuff(7) = sendbufflen \ 256
        SerialPort1.Write(sendbuff, 0, 8)
        Exit Sub
err:
    End Sub

    Private Sub Label185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_F15.Click

    End Sub

    Private Sub Label156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_F23.Click

    End Sub

    Private Sub TextBox78_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_F16.TextChanged

    End Sub

    Private Sub TextBox89_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_F23.TextChanged

    End Sub

    Private Sub TextBox_VI1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_V1.TextChanged

    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_NKWH6.TextChanged

    End Sub

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)
End Class
