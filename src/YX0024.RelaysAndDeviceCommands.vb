' Builds short binary command frames for a device on SerialPort1 in response to button clicks, and
' writes each frame to the port. Every handler fills a byte array with select_addr_value as the
' first byte and a function byte next. It passes the array and its upper bound to Module1.CRC16,
' then grows the array by two slots to append the checksum, low byte first. Channel numbers typed
' into input boxes are converted and range-checked before any frame is built. A runtime error
' jumps to label 111, which ends the handler without sending, so a bad conversion or a write
' failure makes the click do nothing visible.
Partial Public Class YX0024
    Inherits System.Windows.Forms.Form

#Region "输出类容"

    ''' <summary>
    ''' Sends function byte &amp;H5A with sub-command &amp;HD0 and Range in the last command byte; a
    ''' Range above 2 is forced to 0 before it is placed.
    ''' </summary>
    Private Sub Button_input_range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo 111
        Dim Range As Byte
        Dim out_range(5) As Byte
        Dim crcvalue As Integer
        If Range > 2 Then Range = 0
        out_range(0) = select_addr_value
        out_range(1) = &H5A
        out_range(2) = &HD0
        out_range(3) = 0
        out_range(4) = 0
        out_range(5) = Range

        ' The CRC is taken before ReDim Preserve, so it covers only the six command bytes; the two
        ' new slots get the checksum, e.g. crcvalue 4660 gives byte 6 = 52 (4660 Mod 256) and byte
        ' 7 = 18 (4660 \ 256).
        crcvalue = Module1.CRC16(out_range, UBound(out_range))
        ReDim Preserve out_range(7)
        out_range(6) = crcvalue Mod 256
        out_range(7) = crcvalue \ 256


        ' Eight bytes go out: six command bytes plus the two checksum bytes.
        SerialPort1.Write(out_range, 0, 8)
111:
    End Sub
    ''' <summary>
    ''' Same frame layout as the range command, but sub-command &amp;HD1 with &amp;H5A repeated in
    ''' byte 3.
    ''' </summary>
    Private Sub Button_OUTZERO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim out_zero(5) As Byte
        out_zero(0) = select_addr_value
        out_zero(1) = &H5A
        out_zero(2) = &HD1
        out_zero(3) = &H5A
        out_zero(4) = 0
        out_zero(5) = 0
        crcvalue = Module1.CRC16(out_zero, UBound(out_zero))
        ReDim Preserve out_zero(7)
        out_zero(6) = crcvalue Mod 256
        out_zero(7) = crcvalue \ 256
        SerialPort1.Write(out_zero, 0, 8)
111:
    End Sub
    ''' <summary>
    ''' Same layout again with sub-command &amp;HD2; only byte 2 differs from the zero command.
    ''' </summary>
    Private Sub Button_OUTMAX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo 111
        Dim out_full(5) As Byte
        Dim crcvalue As Integer
        out_full(0) = select_addr_value
        out_full(1) = &H5A
        out_full(2) = &HD2
        out_full(3) = &H5A
        out_full(4) = 0
        out_full(5) = 0
        crcvalue = Module1.CRC16(out_full, UBound(out_full))
        ReDim Preserve out_full(7)
        out_full(6) = crcvalue Mod 256
        out_full(7) = crcvalue \ 256
        SerialPort1.Write(out_full, 0, 8)
111:
    End Sub
#End Region

#Region "串行端口"


    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Moving the caret to the end and scrolling to it keeps the newest received text in view after
    ''' every change.
    ''' </summary>
    Private Sub RichTextBox_receive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        RichTextBox_receive.SelectionStart = RichTextBox_receive.Text.Length '让 RichTextBox 的滚动条保持在最底部
        RichTextBox_receive.ScrollToCaret()
    End Sub
#End Region

#Region "参数设置"
    ''' <summary>
    ''' Val returns a Double that is rounded into an Integer, and each value is split high byte
    ''' first, irange before vrange; e.g. irange 1000 gives bytes 3 (1000 \ 256) and 232 (1000 Mod
    ''' 256). A value above 65535 or below 0 cannot fit those Byte slots, raises an error and skips
    ''' the send.
    ''' </summary>
    Private Sub Button_SET_RANGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo 111
        Dim vrange, irange As Integer
        Dim out_rang(10) As Byte
        Dim crcvalue As Integer
        vrange = Val(TextBox_vrange.Text)
        irange = Val(TextBox_irange.Text)
        out_rang(0) = select_addr_value
        out_rang(1) = &H10
        out_rang(2) = 0
        out_rang(3) = &HD
        out_rang(4) = 0
        out_rang(5) = 2
        out_rang(6) = 4
        out_rang(7) = irange \ 256

        out_rang(8) = irange Mod 256
        out_rang(9) = vrange \ 256
        out_rang(10) = vrange Mod 256

        ' The checksum covers all 11 command bytes, and the frame grows to 13 bytes with the CRC
        ' in slots 11 and 12.
        crcvalue = Module1.CRC16(out_rang, UBound(out_rang))
        ReDim Preserve out_rang(12)
        out_rang(11) = crcvalue Mod 256
        out_rang(12) = crcvalue \ 256
        SerialPort1.Write(out_rang, 0, 13)
111:
    End Sub
    ''' <summary>
    ''' Function byte 6 with bytes 2 and 3 set to 0 and 35, carrying the combo box index as the
    ''' value. With nothing selected, SelectedIndex is -1, which a Byte cannot hold, so the error
    ''' path skips the send.
    ''' </summary>
    Private Sub Button_set_input_jx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_set_input_jx.Click
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim set_input_jx(5) As Byte
        set_input_jx(0) = select_addr_value
        set_input_jx(1) = 6
        set_input_jx(2) = 0
        set_input_jx(3) = 35
        set_input_jx(4) = 0
        set_input_jx(5) = ComboBox_INPUT_JX.SelectedIndex
        crcvalue = Module1.CRC16(set_input_jx, UBound(set_input_jx))
        ReDim Preserve set_input_jx(7)
        set_input_jx(6) = crcvalue Mod 256
        set_input_jx(7) = crcvalue \ 256
        SerialPort1.Write(set_input_jx, 0, 8)
111:
    End Sub
    ''' <summary>
    ''' Same single-value frame as the input setting, with 36 in byte 3 and the output combo box
    ''' index as the value.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_set_output_jx.Click
        On Error GoTo 111
        Dim set_output_jx(5) As Byte
        Dim crcvalue As Integer
        set_output_jx(0) = select_addr_value
        set_output_jx(1) = 6
        set_output_jx(2) = 0
        set_output_jx(3) = 36
        set_output_jx(4) = 0
        set_output_jx(5) = ComboBox_OUTPUT_JX.SelectedIndex
        crcvalue = Module1.CRC16(set_output_jx, UBound(set_output_jx))
        ReDim Preserve set_output_jx(7)
        set_output_jx(6) = crcvalue Mod 256
        set_output_jx(7) = crcvalue \ 256
        SerialPort1.Write(set_output_jx, 0, 8)
111:
    End Sub

    ''' <summary>
    ''' The InputBox text is converted to a Byte, so empty, non-numeric, negative or over-255 input
    ''' fails and jumps to 111; 24 to 255 gets the warning instead.
    ''' </summary>
    Private Sub Button_SINPUT_LEVER_RELAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SINPUT_LEVER_RELAY.Click
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim INPUT As Byte
        Dim set_input_lever(10) As Byte
        INPUT = InputBox("请输入通道IN", , )
        If INPUT > 23 Then
            MsgBox("通道错误", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "警告")
            Exit Sub
        End If

        set_input_lever(0) = select_addr_value
        set_input_lever(1) = 16
        set_input_lever(2) = 0
        ' Each channel takes two steps from 37, e.g. channel 5 gives 47 and channel 23 gives 83.
        set_input_lever(3) = 37 + 2 * INPUT
        set_input_lever(4) = 0
        set_input_lever(5) = 2
        set_input_lever(6) = 4
        crcvalue = Module1.CRC16(set_input_lever, UBound(set_input_lever))
        ReDim Preserve set_input_lever(12)
        set_input_lever(11) = crcvalue Mod 256
        set_input_lever(12) = crcvalue \ 256
        SerialPort1.Write(set_input_lever, 0, 13)
111:
    End Sub
    ''' <summary>
    ''' Sends 105 bytes: 103 zero bytes followed by their two CRC bytes.
    ''' </summary>
    Private Sub Button_INPUT_LEVER_RELAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_INPUT_LEVER_RELAY.Click
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim set_input_realy(102) As Byte
        crcvalue = Module1.CRC16(set_input_realy, UBound(set_input_realy))
        ReDim Preserve set_input_realy(104)
        set_input_realy(103) = crcvalue Mod 256
        set_input_realy(104) = crcvalue \ 256
        SerialPort1.Write(set_input_realy, 0, 105)
        Exit Sub
111:
        set_input_realy(6) = 4

    End Sub
    ''' <summary>
    ''' Channels are entered as 1 to 24 and sent as 0 to 23 in byte 3, e.g. 24 becomes 23; &amp;HFF
    ''' in byte 4 switches the relay on. Non-numeric input fails the Integer conversion and jumps to
    ''' 111.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SREALY_ON.Click
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim set_output_relay(5) As Byte
        Dim x As Integer
        x = InputBox("请输入继电器通道", , )
        If x > 24 Or x < 1 Then
            MsgBox("通道错误", MsgBoxStyle.OkOnly, "警告")
            Exit Sub
        End If

        set_output_relay(0) = select_addr_value
        set_output_relay(1) = &H5
        set_output_relay(2) = &H0
        set_output_relay(3) = x - 1
        set_output_relay(4) = &HFF
        set_output_relay(5) = &H0
        crcvalue = Module1.CRC16(set_output_relay, UBound(set_output_relay))
        ReDim Preserve set_output_relay(7)
        set_output_relay(6) = crcvalue Mod 256
        set_output_relay(7) = crcvalue \ 256
        SerialPort1.Write(set_output_relay, 0, 8)
111:
    End Sub
    ''' <summary>
    ''' Identical to the single-relay on frame except byte 4 is 0, which switches the chosen channel
    ''' off.
    ''' </summary>
    Private Sub Button_SREALY_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SREALY_OFF.Click
        On Error GoTo 111
        Dim x, crcvalue As Integer

        Dim set_output_relay(5) As Byte
        x = InputBox("请输入继电器通道", , )
        If x > 24 Or x < 1 Then
            MsgBox("通道错误", MsgBoxStyle.OkOnly, "警告")
            Exit Sub
        End If
        set_output_relay(0) = select_addr_value
        set_output_relay(1) = &H5
        set_output_relay(2) = &H0
        set_output_relay(3) = x - 1
        set_output_relay(4) = &H0
        set_output_relay(5) = &H0
        crcvalue = Module1.CRC16(set_output_relay, UBound(set_output_relay))
        ReDim Preserve set_output_relay(7)
        set_output_relay(6) = crcvalue Mod 256
        set_output_relay(7) = crcvalue \ 256
        SerialPort1.Write(set_output_relay, 0, 8)
111:
    End Sub
    ''' <summary>
    ''' Function &amp;HF with count &amp;H18 (24) and a data length of 3; the three &amp;HFF bytes
    ''' give 24 set bits, one per channel, turning every relay on in a single frame.
    ''' </summary>
    Private Sub Button_REALY_ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_REALY_ON.Click
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim set_output_relay(9) As Byte
        set_output_relay(0) = select_addr_value
        set_output_relay(1) = &HF
        set_output_relay(2) = 0
        set_output_relay(3) = 0
        set_output_relay(4) = 0
        set_output_relay(5) = &H18
        set_output_relay(6) = &H3
        set_output_relay(7) = &HFF
        set_output_relay(8) = &HFF
        set_output_relay(9) = &HFF
        crcvalue = Module1.CRC16(set_output_relay, UBound(set_output_relay))
        ReDim Preserve set_output_relay(11)
        set_output_relay(10) = crcvalue Mod 256
        set_output_relay(11) = crcvalue \ 256
        SerialPort1.Write(set_output_relay, 0, 12)
111:
    End Sub
    ''' <summary>
    ''' Same frame as the all-on command with the three data bytes cleared, so all 24 channel bits
    ''' are 0.
    ''' </summary>
    Private Sub Button_REALY_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_REALY_OFF.Click
        On Error GoTo 111
        Dim crcvalue As Integer
        Dim set_output_relay(9) As Byte
        set_output_relay(0) = select_addr_value
        set_output_relay(1) = &HF
        set_output_relay(2) = 0
        set_output_relay(3) = 0
        set_output_relay(4) = 0
        set_output_relay(5) = &H18
        set_output_relay(6) = &H3
        set_output_relay(7) = 0
        set_output_relay(8) = 0
        set_output_relay(9) = 0
        crcvalue = Module1.CRC16(set_output_relay, UBound(set_output_relay))
        ReDim Preserve set_output_relay(11)
        set_output_relay(10) = crcvalue Mod 256
        set_output_relay(11) = crcvalue \ 256
        SerialPort1.Write(set_output_relay, 0, 12)
111:
    End Sub
#End Region

    ''' <summary>
    ''' Delegate type for a method that takes one string of text.
    ''' </summary>
    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)
End Class
