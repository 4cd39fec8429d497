' Sends single-register write commands to a device on SerialPort1 when buttons are clicked. Each
' handler fills a six-byte frame in the layout of a Modbus RTU write: the device address
' (select_addr_value), function code 6, a two-byte register number and a two-byte value, both high
' byte first. It then appends the CRC16 result low byte first and writes all eight bytes. Values
' come from fixed constants, an InputBox, TextBox_fbl or the shared field vi_range, and any
' runtime error jumps to exit_label, so the click ends with nothing sent and no message.
Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        cmd(3) = 100
        cmd(4) = 0
        cmd(5) = 0
        ' CRC16 is given UBound, which is 5 here, before the array grows; ReDim Preserve then
        ' keeps bytes 0 to 5 and adds two slots for the checksum.
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        ' The checksum goes out low byte first, so a checksum of 0x1234 is sent as 0x34 then 0x12.
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        cmd(3) = 100
        cmd(4) = 0
        ' This is the same frame as Button6 but with value 1 in register 100; Button7 sends 2.
        cmd(5) = 1
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub TextBox_irange_TextChanged(sender As Object, e As EventArgs) Handles TextBox_irange.TextChanged

    End Sub

    Private Sub Button_CUT_ZERO_Click(sender As Object, e As EventArgs) Handles Button_CUT_ZERO.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        Dim cut_data As Integer      '裁切值
        ' InputBox returns a string that is converted to Integer; Cancel or non-numeric text fails
        ' the conversion and ends the handler through exit_label.
        cut_data = InputBox("请输入零点屏蔽值", "请输入输入零点屏蔽值", 50)
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        cmd(3) = 78
        ' The value is split high byte first, so 50 gives bytes 0 and 50; a value above 65535 or
        ' below zero overflows a Byte, so nothing is sent.
        cmd(4) = cut_data \ 256
        cmd(5) = cut_data Mod 256
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub Button_range_zero_Click(sender As Object, e As EventArgs) Handles Button_range_zero.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        Dim range_zero As Integer
        range_zero = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的50%", 20)
        ' Only the upper limit of 50 is checked; a negative entry overflows at cmd(4) and nothing
        ' is sent.
        If range_zero > 50 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        ' The percent is scaled by 100, so 20 becomes 2000, sent as bytes 7 and 208.
        range_zero = range_zero * 100
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        cmd(3) = 101
        cmd(4) = range_zero \ 256
        cmd(5) = range_zero Mod 256
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        cmd(3) = 100
        cmd(4) = 0
        cmd(5) = 2
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub Button_fbl_Click(sender As Object, e As EventArgs) Handles Button_fbl.Click
        On Error GoTo exit_label

        Dim fbl As Integer
        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        fbl = TextBox_fbl.Text
        ' An entry of 999 or less leaves vi_range unchanged, so the previously stored vi_range is
        ' sent instead of the typed value.
        If fbl > 999 Then
            vi_range = fbl
        End If
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        cmd(3) = 75
        ' For example, a vi_range of 1000 splits into bytes 3 and 232.
        cmd(4) = vi_range \ 256
        cmd(5) = vi_range Mod 256
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub TextBox_fbl_TextChanged(sender As Object, e As EventArgs) Handles TextBox_fbl.TextChanged

    End Sub

    Private Sub Button_range_v_zero_Click(sender As Object, e As EventArgs) Handles Button_range_v_zero.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        Dim range_value As Integer
        ' A Double allows fractional percents, so 12.5 becomes CInt(1250), sent as bytes 4 and
        ' 226; CInt rounds any finer fraction.
        Dim range_zero As Double
        range_zero = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的80%", 20)
        If range_zero > 80 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        range_value = CInt(range_zero * 100)
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        ' This writes register 101 like Button_range_zero, but with a limit of 80 instead of 50.
        cmd(3) = 101
        cmd(4) = range_value \ 256
        cmd(5) = range_value Mod 256
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    Private Sub Button_range_i_zero_Click(sender As Object, e As EventArgs) Handles Button_range_i_zero.Click
        On Error GoTo exit_label

        Dim cs As Integer
        Dim cmd(0 To 5) As Byte
        Dim range_value As Integer
        Dim range_zero As Double
        range_zero = InputBox("请输入量程零点的百分比", "请输入校准值，最大额定值的80%", 20)
        If range_zero > 80 Then
            MsgBox("输入错误")
            Exit Sub
        End If
        range_value = CInt(range_zero * 100)
        cmd(0) = select_addr_value
        cmd(1) = 6
        cmd(2) = 0
        ' This is identical to Button_range_v_zero except that it writes register 102.
        cmd(3) = 102
        cmd(4) = range_value \ 256
        cmd(5) = range_value Mod 256
        cs = CRC16(cmd, UBound(cmd))
        ReDim Preserve cmd(0 To 7)
        cmd(6) = cs Mod 256
        cmd(7) = cs \ 256
        SerialPort1.Write(cmd, 0, 8)
        Exit Sub
exit_label:
    End Sub

    ''' <summary>
    ''' Any Sub that takes one String matches this delegate type.
    ''' </summary>
    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

End Class
