' Builds eight-byte command frames and writes them to SerialPort1, and lets radio buttons pick
' what the harmonic display reads. Each frame starts with select_addr_value and five command
' bytes, then adds the CRC16 of those six bytes, low byte first. The harmonic radio buttons set
' the GroupBox_har caption and harm_reg; their base registers run from &H1DC to &H2C3, &H15 (21)
' apart. Other radio buttons set flay_display_static to 0 or 1, and the receive box scrolls to its
' newest text.
Partial Public Class AG4C_harmonic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Signature for a method that takes one string, as a handler that refreshes received text
    ''' would.
    ''' </summary>
    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

    Public Sub send_init_progarm() '产品初始化命令
        ' Any error, such as a closed port, ends the sub after showing the error in a message box.
        On Error GoTo err1
        ' csdate starts with six bytes, indices 0 to 5. These are the address and command bytes
        ' the checksum covers.
        Dim csdate(5) As Byte, Crc_Value As Integer
        csdate(0) = select_addr_value
        csdate(1) = &HAE
        csdate(2) = &HDC
        csdate(3) = &H0
        csdate(4) = &H0
        csdate(5) = &H0
        ' UBound(csdate) is 5 here and is passed as CRC16's second argument. The checksum is taken
        ' before the array grows, so it never covers its own bytes.
        Crc_Value = CRC16(csdate, UBound(csdate))
        ' Preserve keeps bytes 0 to 5 while adding slots 6 and 7 for the checksum.
        ReDim Preserve csdate(7)
        ' The checksum is split low byte then high byte. For example, &H1234 gives csdate(6) =
        ' &H34 and csdate(7) = &H12.
        csdate(6) = Crc_Value Mod 256
        csdate(7) = Crc_Value \ 256
        ' Sends all eight bytes. An error here, such as a closed port, jumps to err1.
        SerialPort1.Write(csdate, 0, 8)
        Exit Sub

err1:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")
    End Sub

    Private Sub Button_init_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_init.Click
        On Error GoTo err1
        Dim csdate(5) As Byte, result As Byte, i As Byte
        ' MsgBox's result is stored in a Byte. vbYes is 6, so the comparison below still works.
        result = MsgBox("产品初始化，初始化后产品将需要重新调试", MsgBoxStyle.YesNo, "提示")
        If result = vbYes Then
            ' Sends the init frame five times, 100 ms apart. DoEvents lets the form handle pending
            ' messages between sends.
            For i = 0 To 4
                ' send_init_progarm catches its own errors and shows a message box, so one failing
                ' port can show up to five boxes.
                send_init_progarm()
                System.Threading.Thread.Sleep(100) '循环发命令
                System.Windows.Forms.Application.DoEvents()
            Next
        End If
' Reached both after the loop finishes and on any error in this sub, which then ends without a
' message.
err1:
        Exit Sub
    End Sub

    Private Sub Button_energy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_energy.Click
        On Error GoTo err1
        ' Only csdate, Crc_Value and result are used; the frame is built only after the user
        ' confirms.
        Dim csdate(5) As Byte, Crc_Value As Integer, result As Integer
        result = MsgBox("您确定要清零吗", MsgBoxStyle.YesNo, "提示")
        If result = vbYes Then
            csdate(0) = select_addr_value
            ' Command bytes &H06 &H00 &HFF &HAA &H55 follow the address. The checksum and sending
            ' steps match send_init_progarm.
            csdate(1) = &H6
            csdate(2) = &H0
            csdate(3) = &HFF
            csdate(4) = &HAA
            csdate(5) = &H55
            Crc_Value = CRC16(csdate, UBound(csdate))
            ReDim Preserve csdate(7)
            csdate(6) = Crc_Value Mod 256
            csdate(7) = Crc_Value \ 256
            SerialPort1.Write(csdate, 0, 8)
        End If
        Exit Sub

err1:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "提示")
    End Sub

    ''' <summary>
    ''' Has no Handles clause, unlike the handlers above. It builds the same kind of frame with
    ''' command bytes &amp;H5A &amp;HC8 &amp;H18 &amp;H18 &amp;H18.
    ''' </summary>
    Private Sub Button_init_energy_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error GoTo err1
        Dim csdate(5) As Byte, Crc_Value As Integer
        csdate(0) = select_addr_value
        csdate(1) = &H5A
        csdate(2) = &HC8
        csdate(3) = &H18
        csdate(4) = &H18
        csdate(5) = &H18
        Crc_Value = CRC16(csdate, UBound(csdate))
        ReDim Preserve csdate(7)
        csdate(6) = Crc_Value Mod 256
        csdate(7) = Crc_Value \ 256
        SerialPort1.Write(csdate, 0, 8)
        Exit Sub

' Errors end the sub silently here, with no message box.
err1:

    End Sub

    ''' <summary>
    ''' This frame and Button_gain0_Click's differ only in the last command byte, 1 here and 0
    ''' there.
    ''' </summary>
    Private Sub Button_gain5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error GoTo err1
        Dim csdate(5) As Byte, Crc_Value As Integer
        csdate(0) = select_addr_value
        csdate(1) = &H5A
        csdate(2) = &HCD
        csdate(3) = &H0
        csdate(4) = &H0
        csdate(5) = &H1
        Crc_Value = CRC16(csdate, UBound(csdate))
        ReDim Preserve csdate(7)
        csdate(6) = Crc_Value Mod 256
        csdate(7) = Crc_Value \ 256
        SerialPort1.Write(csdate, 0, 8)
        Exit Sub

err1:

    End Sub

    Private Sub Button_gain0_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error GoTo err1
        Dim csdate(5) As Byte, Crc_Value As Integer
        csdate(0) = select_addr_value
        csdate(1) = &H5A
        csdate(2) = &HCD
        csdate(3) = &H0
        csdate(4) = &H0
        csdate(5) = &H0
        Crc_Value = CRC16(csdate, UBound(csdate))
        ReDim Preserve csdate(7)
        csdate(6) = Crc_Value Mod 256
        csdate(7) = Crc_Value \ 256
        SerialPort1.Write(csdate, 0, 8)
        Exit Sub

' Any write failure is ignored without notice.
err1:
    End Sub

    Private Sub RichTextBox_receive_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox_receive.TextChanged
        '向下滚动
        RichTextBox_receive.SelectionStart = Me.RichTextBox_receive.Text.Length

        ' The line above moves the caret to the end, so each text change scrolls the newest
        ' received text into view.
        RichTextBox_receive.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Does not test Checked, so it also runs when this button is cleared. harm_reg ends up holding
    ''' whatever the last handler to run wrote.
    ''' </summary>
    Private Sub RadioButton_harva_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_harva.CheckedChanged
        GroupBox_har.Text = "A1相电压谐波分量（%）"
        harm_reg = &H1DC
    End Sub

    Private Sub RadioButton_harvb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_harvb.CheckedChanged
        GroupBox_har.Text = "B1相电压谐波分量（%）"
        harm_reg = &H1F1
    End Sub

    Private Sub RadioButton_harvc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_harvc.CheckedChanged
        GroupBox_har.Text = "C1相电压谐波分量（%）"
        harm_reg = &H206
    End Sub

    Private Sub RadioButton_haria_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_haria.CheckedChanged
        GroupBox_har.Text = "A1相电流谐波分量（%）"
        harm_reg = &H21B
    End Sub

    Private Sub RadioButton_harib_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_harib.CheckedChanged
        GroupBox_har.Text = "B1相电流谐波分量（%）"
        harm_reg = &H230
    End Sub

    Private Sub RadioButton_haric_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_haric.CheckedChanged
        GroupBox_har.Text = "C1相电流谐波分量（%）"
        harm_reg = &H245
    End Sub

    ''' <summary>
    ''' Three pairs of buttons (jt/dt, jt2/dt2, jt3/dt3) share flay_display_static. Each jt button
    ''' writes 0 and each dt button writes 1, so the latest event among all six decides the value.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_jt2.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_dt2.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_dt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_dt3.CheckedChanged
        flay_display_static = 1
    End Sub

    Private Sub RadioButton_jt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_jt3.CheckedChanged
        flay_display_static = 0
    End Sub

    ''' <summary>
    ''' Phase 2 registers continue the same &amp;H15 step. A1 voltage starts at &amp;H1DC, and six
    ''' steps later A2 voltage is at &amp;H25A.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        GroupBox_har.Text = "A2相电压谐波分量（%）"
        harm_reg = &H25A
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        GroupBox_har.Text = "B2相电压谐波分量（%）"
        harm_reg = &H26F
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        GroupBox_har.Text = "C2相电压谐波分量（%）"
        harm_reg = &H284
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        GroupBox_har.Text = "A2相电流谐波分量（%）"
        harm_reg = &H299
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        GroupBox_har.Text = "B2相电流谐波分量（%）"
        harm_reg = &H2AE
    End Sub

    ''' <summary>
    ''' C2 current at &amp;H2C3 is the last base register, eleven steps of &amp;H15 past &amp;H1DC.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        GroupBox_har.Text = "C2相电流谐波分量（%）"
        harm_reg = &H2C3
    End Sub

    Private Sub TabPage_show_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_show.Click

    End Sub

    Private Sub GroupBox9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter

    End Sub
End Class
