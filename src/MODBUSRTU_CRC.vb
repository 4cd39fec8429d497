''' <summary>
''' Computes and checks Modbus RTU CRC16 values for hex bytes typed by the user. Button1 and Button2
''' share the same parsing: spaces and CRLF are removed, the length must be even and each character
''' pair must be hex. Button1 shows the CRC of TextBox_cal low byte first in TextBox1. Button2
''' treats the last two bytes of TextBox_pandan as a received CRC and compares it with the CRC of
''' the rest.
''' </summary>
Public Class MODBUSRTU_CRC

    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    Private Sub MODBUSRTU_CRC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sample frame shown at start; its CRC appears when Button1 is pressed.
        TextBox_cal.Text = "01 03 00 0A 00 01"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error GoTo errs
        Dim input As String = TextBox_cal.Text
        Dim crc As Integer
        Dim k2(), send() As Byte
        ' Only spaces and CRLF pairs are stripped; tabs or a lone LF remain and fail the hex check
        ' below, reaching the errs message.
        input = input.Replace(" ", "")
        input = input.Replace(Chr(13) + Chr(10), "")
        If input.Length Mod 2 <> 0 Then
            MsgBox("请输入正确的十六进制数，用空格和回车隔开。")
            Exit Sub
        End If
        ReDim send((input.Length / 2) - 1)
        For i1 As Integer = 1 To input.Length - 1 Step 2
            If Not (Uri.IsHexDigit(input(i1 - 1)) AndAlso Uri.IsHexDigit(input(i1))) Then Err.Raise(13)
            ' Character pairs map to bytes: "010A" gives send(0)=1 when i1=1 and send(1)=10 when
            ' i1=3.
            send((i1 - 1) / 2) = Val("&H" & Mid(input, i1, 2))
        Next
        crc = CRC16(send, UBound(send))
        ReDim k2(1)
        Dim s1 As String = " "
        k2(0) = crc Mod 256
        k2(1) = crc \ 256
        For Each i1 As Byte In k2
            ' Bytes are shown low first with a leading space, so CRC &H1234 displays as " 34 12 ".
            s1 = s1 & String.Format("{0:X2} ", i1)
        Next
        TextBox1.Text = s1
        Exit Sub
errs:
        MsgBox("数据输入或发送错误！" & vbCrLf & ErrorToString)
    End Sub
    Private Sub TextBox_cal_TextChanged(sender As Object, e As EventArgs) Handles TextBox_cal.TextChanged
        TextBox_cal.SelectionStart = TextBox_cal.Text.Length
        TextBox_cal.ScrollToCaret()
    End Sub
    Private Sub TextBox_cal_Textdoublechick(sender As Object, e As EventArgs) Handles TextBox_cal.DoubleClick
        TextBox_cal.Text = ""
    End Sub

    Private Sub TextBox_pandan_TextChanged(sender As Object, e As EventArgs) Handles TextBox_pandan.TextChanged
        TextBox_pandan.SelectionStart = TextBox_pandan.Text.Length
        TextBox_pandan.ScrollToCaret()
    End Sub
    Private Sub TextBox_pandan_Textdoublechick(sender As Object, e As EventArgs) Handles TextBox_pandan.DoubleClick
        TextBox_pandan.Text = ""
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error GoTo errs
        Dim input As String = TextBox_pandan.Text
        Dim crc As Integer
        Dim send() As Byte
        input = input.Replace(" ", "")
        input = input.Replace(Chr(13) + Chr(10), "")
        If input.Length Mod 2 <> 0 Then
            MsgBox("请输入正确的十六进制数，用空格和回车隔开。")
            Exit Sub
        End If
        ReDim send((input.Length / 2) - 1)
        For i1 As Integer = 1 To input.Length - 1 Step 2
            If Not (Uri.IsHexDigit(input(i1 - 1)) AndAlso Uri.IsHexDigit(input(i1))) Then Err.Raise(13)
            send((i1 - 1) / 2) = Val("&H" & Mid(input, i1, 2))
        Next
        ' Fewer than four bytes cannot hold data plus a two-byte CRC, so they are reported as
        ' wrong.
        If UBound(send) < 3 Then
            MsgBox("校验码不对")
            Exit Sub
        End If
        ' The received CRC is read low byte first from the last two bytes and checked against
        ' CRC16 of everything before them.
        crc = send(UBound(send)) * 256 + send(UBound(send) - 1)
        If CRC16(send, UBound(send) - 2) = crc Then
            MsgBox("校验码正确")
        Else
            MsgBox("校验码不对")
        End If
        Exit Sub
errs:
        MsgBox("数据输入或发送错误！" & vbCrLf & ErrorToString)
    End Sub
End Class
