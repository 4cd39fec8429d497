' Drives a serial polling form. A timer sends Modbus-style read requests whose start register and
' count depend on the receive mode in flay_receive_static. The port's DataReceived handler checks
' each reply's CRC, splits its big-endian 16-bit registers into the shared measurement arrays, and
' shows the raw bytes as hex. The tab control and the debug button switch that mode, resize the
' form and start or stop the timer, which keeps requests and reply parsing paired. HP08_Load
' derives the poll interval and the pre-read delay from the baud rate, resets running statistics
' and opens the port, while flay_receive_error links both sides: each send sets it to 55 and a
' valid reply sets it to 88.
Partial Public Class HP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the port's event thread, not the UI thread, so every text-box update goes through
    ''' Invoke. A reply is only consumed once more bytes than the current mode's threshold have
    ''' arrived; until then the bytes stay buffered and the next event sees the larger count.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any exception jumps to err_, which just ends the Sub, so a bad frame or a port error is
        ' dropped without any feedback.
        On Error GoTo err_

        ' The pause comes before BytesToRead is sampled so that more of a reply can arrive and be
        ' read in one go; send_delay_time is computed in HP08_Load from the baud rate.
        Call TimeDelay(send_delay_time) '自动发模式延时可调
        Dim rec As Integer = SerialPort1.BytesToRead
      
        Dim Received_crc_value As Integer
        ' Modes 0, 2 and 3 match the three read requests built in Timer1_Tick; mode 1 is the debug
        ' mode entered from Button1_Click, which expects the short reply to a write frame.
        If (flay_receive_static = 0) Then
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''接收显示模式0
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If rec > 156 Then
                ' A 76-register read returns address, function, byte count, 152 data bytes and two
                ' CRC bytes: 157 bytes, indices 0 to 156, hence the threshold. Everything
                ' available is read, but the CRC is taken from the fixed offsets 155 and 156.
                Dim ReceiveData(rec - 1) As Byte
                Dim ShowData As String = ""
                SerialPort1.Read(ReceiveData, 0, rec)
                ' The CRC arrives low byte first, so byte 155 is the low half and byte 156 the
                ' high half.
                Received_crc_value = ReceiveData(155) + ReceiveData(156) * 256
                ' The second argument is the last index covered, here bytes 0 through 154; every
                ' frame in this file follows the same convention.
                If ((CRC16(ReceiveData, 154)) = Received_crc_value) Then
                    ' Marks this poll as answered so the next Timer1_Tick leaves the error count
                    ' alone.
                    flay_receive_error = 88
                    For wici As Integer = 0 To 7                      '初始0~9是电压数组
                        ' Register n sits at bytes 3+2n (high) and 4+2n (low), because the first
                        ' three reply bytes are address, function and byte count. Voltages are
                        ' kept unsigned.
                        V_array(wici) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        vi_array(wici) = V_array(wici)
                        If V_array(wici) > 32767 Then
                        End If
                    Next
                    ' Registers 8 to 15 go unsigned into I_array and are mirrored into vi_array
                    ' after the eight voltages.
                    For wici As Integer = 8 To 15  '10~19是电流数组
                        I_array(wici - 8) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        vi_array(wici) = I_array(wici - 8)
                        If I_array(wici - 8) > 32767 Then
                        End If
                    Next

                    For wici As Integer = 16 To 23  '20~23是有功功率P数组
                        ' Values above 32767 are given their signed 16-bit meaning: 0xFFFE = 65534
                        ' becomes -(65536 - 65534) = -2.
                        P_array(wici - 16) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If P_array(wici - 16) > 32767 Then
                            P_array(wici - 16) = 0 - (65536 - P_array(wici - 16))
                        End If
                    Next

                    ' Registers 24 to 39 form eight 32-bit values of two registers each, high word
                    ' first. The even step stores the high word, and the odd step multiplies it by
                    ' 65536 and adds the low word, so 0x0001 followed by 0x0002 gives 65538.
                    For wici As Integer = 24 To 39  '30~39是正向有功电量FKWH数组
                        If (wici - 24) Mod 2 = 0 Then
                            FKWH((wici - 24) \ 2) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        Else
                            FKWH((wici - 24) \ 2) = FKWH((wici - 24) \ 2) * 65536 + CInt(ReceiveData(3 + (2 * wici)) * 256) + CInt(ReceiveData(4 + (2 * wici)))
                        End If
                    Next
                    ' Registers 40 to 55 are paired into NKWH the same way.
                    For wici As Integer = 40 To 55  '40~47是正向有功电量NKWH数组
                        If (wici - 40) Mod 2 = 0 Then
                            NKWH((wici - 40) \ 2) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        Else
                            NKWH((wici - 40) \ 2) = NKWH((wici - 40) \ 2) * 65536 + CInt(ReceiveData(3 + (2 * wici)) * 256) + CInt(ReceiveData(4 + (2 * wici)))
                        End If
                    Next


                    ' Registers 56 to 63 and 64 to 71 are signed 16-bit values, converted the same
                    ' way as the powers.
                    For wici As Integer = 56 To 63       '280~287是直流电压（0.01V）
                        DV_array(wici - 56) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If DV_array(wici - 56) > 32767 Then
                            DV_array(wici - 56) = 0 - (65536 - DV_array(wici - 56))
                        End If
                    Next
                    For wici As Integer = 64 To 71       '288~295是直流电流（0.1mA）
                        DI_array(wici - 64) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If DI_array(wici - 64) > 32767 Then
                            DI_array(wici - 64) = 0 - (65536 - DI_array(wici - 64))
                        End If
                    Next

                    ' The whole frame, including header and CRC, is shown as space-separated
                    ' two-digit hex.
                    For Each sda As Byte In ReceiveData
                        ShowData = ShowData & String.Format("{0:X2} ", sda)
                    Next
                    ' Invoke marshals the text to the UI thread and waits for RecieveRefreshMethod
                    ' to run there.
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {ShowData})
                End If
                ' Exits whether or not the CRC matched; the bytes of a failed frame have already
                ' been read out of the port and are discarded.
                Exit Sub
            End If

        ElseIf (flay_receive_static = 1) Then

            ' A write-single-register reply echoes address, function, register and value plus CRC,
            ' which is 8 bytes, so more than 7 are needed. This frame is only displayed, not
            ' parsed.
            If rec > 7 Then
                Dim ReceiveData(rec - 1) As Byte
                Dim ShowData As String = ""
                SerialPort1.Read(ReceiveData, 0, rec)
                Received_crc_value = ReceiveData(6) + ReceiveData(7) * 256
                ' The CRC covers bytes 0 to 5 and is compared with byte 6 (low) and byte 7 (high).
                If ((CRC16(ReceiveData, 5)) = Received_crc_value) Then
                    For Each sda As Byte In ReceiveData
                        ShowData = ShowData & String.Format("{0:X2} ", sda)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {ShowData})
                End If
                Exit Sub
            End If

        ElseIf (flay_receive_static = 2) Then
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''接收显示模式2
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If rec > 110 Then
                ' Mode 2 polls 53 registers, giving a 111-byte reply, so anything shorter is
                ' left in the port buffer. The CRC is taken from the last two bytes actually
                ' read, so a run-on read fails the check and is dropped.
                Dim ReceiveData(rec - 1) As Byte
                Dim ShowData As String = ""
                SerialPort1.Read(ReceiveData, 0, rec)
                Received_crc_value = ReceiveData(rec - 2) + ReceiveData(rec - 1) * 256
                If ((CRC16(ReceiveData, rec - 3)) = Received_crc_value) Then
                    flay_receive_error = 88
                    ' All four groups here get the signed conversion. The layout is registers 0-7
                    ' to PF_array, 8-15 to Q_array, 16-23 to S_array and 24-31 to F_ARRAY.
                    For wici As Integer = 0 To 7                      '初始0~9是无功功率Q数组
                        PF_array(wici) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If PF_array(wici) > 32767 Then
                            PF_array(wici) = -(65536 - PF_array(wici))
                        End If
                    Next

                    For wici As Integer = 8 To 15  '20~19是无功功率Q数组
                        Q_array(wici - 8) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If Q_array(wici - 8) > 32767 Then
                            Q_array(wici - 8) = 0 - (65536 - Q_array(wici - 8))
                        End If
                    Next

                    For wici As Integer = 16 To 23  '桌面20~23是视在功率S数组
                        S_array(wici - 16) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If S_array(wici - 16) > 32767 Then
                            S_array(wici - 16) = 0 - (65536 - S_array(wici - 16))
                        End If
                    Next

                    For wici As Integer = 24 To 31  '桌面20~23是功率因素PF数组 （0.0001）
                        F_ARRAY(wici - 24) = ReceiveData(3 + (2 * wici)) * 256 + ReceiveData(4 + (2 * wici))
                        If F_ARRAY(wici - 24) > 32767 Then
                            F_ARRAY(wici - 24) = 0 - (65536 - F_ARRAY(wici - 24))
                        End If
                    Next
                    For Each sda As Byte In ReceiveData
                        ShowData = ShowData & String.Format("{0:X2} ", sda)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {ShowData})
                End If
                Exit Sub
            End If
        ElseIf (flay_receive_static = 3) Then
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''接收显示模式3
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If rec > 72 Then
                ' A 34-register read starting at register 41 returns 3 + 68 + 2 = 73 bytes, hence
                ' more than 72. As in mode 2, the CRC is taken from the last two bytes read.
                Dim ReceiveData(rec - 1) As Byte
                Dim ShowData As String = ""
                SerialPort1.Read(ReceiveData, 0, rec)
                Received_crc_value = ReceiveData(rec - 2) + ReceiveData(rec - 1) * 256
                If ((CRC16(ReceiveData, rec - 3)) = Received_crc_value) Then
                    flay_receive_error = 88
                    ' xi is the running register index across all groups, and the loop counters
                    ' only index the destination arrays. yu gets registers 0-2, yi 3-5, fu 6-8, fi
                    ' 9-11, fp 12-15, fq 16-19, fs 20-23, fpf 24-27, hu 28-30 and hi 31-33, which
                    ' uses exactly the 34 requested registers.
                    Dim xi As Integer = 0
                    For wici As Integer = 0 To 2                      '上公差限 x3 寄存器50~52 地址0X32~0X34公差比例=大of6位小3位放2位（0.001%）
                        yu_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        If yu_array(wici) > 32767 Then
                            yu_array(wici) = 0 - (65536 - yu_array(wici))
                        End If
                        xi = xi + 1
                    Next
                    For wici As Integer = 0 To 2  '下公差限 x3 寄存器53~55 地址0X35~0X37公差比例=大of6位小3位放2位（0.001%）
                        yi_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        If yi_array(wici) > 32767 Then
                            yi_array(wici) = 0 - (65536 - yi_array(wici))
                        End If
                        xi = xi + 1
                    Next

                    ' fu, fi, fs, hu and hi are kept unsigned; the other groups in this mode get
                    ' the signed 16-bit conversion.
                    For wici As Integer = 0 To 2  '参数范围之基本电流上限 x3 寄存器59~0X3B
                        fu_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        xi = xi + 1
                    Next
                    For wici As Integer = 0 To 2 '参数范围之基本电流下限 x3 寄存器60~0X3C
                        fi_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        xi = xi + 1
                    Next

                    For wici As Integer = 0 To 3  '有功参数范围之跟随电流上限 x4 寄存器A0~A3
                        fp_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        If fp_array(wici) > 32767 Then
                            fp_array(wici) = 0 - (65536 - fp_array(wici))
                        End If
                        xi = xi + 1
                    Next
                    For wici As Integer = 0 To 3 '参数范围之跟随电流下限 x4 寄存器A4~A7
                        fq_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        If fq_array(wici) > 32767 Then
                            fq_array(wici) = 0 - (65536 - fq_array(wici))
                        End If
                        xi = xi + 1
                    Next

                    For wici As Integer = 0 To 3  '无功参数范围之跟随电流上限 x4 寄存器A0~A3
                        fs_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        xi = xi + 1
                    Next
                    For wici As Integer = 0 To 3 '无功参数范围之跟随电流下限 x4 寄存器A4~A7
                        fpf_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        If fpf_array(wici) > 32767 Then
                            fpf_array(wici) = 0 - (65536 - fpf_array(wici))
                        End If
                        xi = xi + 1
                    Next

                    For wici As Integer = 0 To 2  '参数范围之电压上限 x3 寄存器48~3A 地址30~32数值表示=大of4位小2位（0.01V）
                        hu_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        xi = xi + 1
                    Next
                    For wici As Integer = 0 To 2 '参数范围之电压下限 x3 寄存器32~34地址0X32~0X34数值表示=大of4位小2位（0.01V）
                        hi_array(wici) = ReceiveData(3 + (2 * xi)) * 256 + ReceiveData(4 + (2 * xi))
                        xi = xi + 1
                    Next
                    For Each sda As Byte In ReceiveData
                        ShowData = ShowData & String.Format("{0:X2} ", sda)
                    Next
                    Me.TextBoxRecieve.Invoke(New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod), New Object() {ShowData})
                End If
                Exit Sub
            End If
        End If
        Exit Sub
' Reached only by an error; resetting the handler and falling out of the Sub drops the event
' silently.
err_:
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' The button text holds the mode state: one text means normal reading and the other debug
    ''' mode, and each click switches to the other.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 1066
            Me.Height = 508
            TabControl1.Height = 468
            ' Polling stops in debug mode so that no read request interleaves with the write frame
            ' and its 8-byte reply. It stays off until the button is clicked back.
            Timer1.Enabled = False
            ' The command buttons stay disabled while the write frame is sent and the delays run,
            ' so no second frame can be started in the meantime.
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False
            ' Mode 1 is set before the write goes out so that DataReceived treats the reply as the
            ' short echo frame.
            flay_receive_static = 1
            Call TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""
            ' Writes to register 0x00CE. The TimeDelay calls on either side give the device time
            ' to answer before the buttons are enabled again.
            send_mima_progarm()
            Call TimeDelay(autosend_time)

            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True

        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"
            Me.Width = 1066
            Me.Height = 358
            TabControl1.Height = 328
            ' Mode 0 is set before the timer restarts, so the first reply in normal mode is parsed
            ' with the 157-byte layout.
            flay_receive_static = 0
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The radio buttons are first synced with flay_display_static. The selected tab then picks the
    ''' receive mode, the timer state and the form size.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If flay_display_static = 0 Then
            RadioButton_jt.Checked = True
        ElseIf flay_display_static = 1 Then
            RadioButton_dt.Checked = True
        End If

        '----------子窗体---------
        If TabControl1.SelectedIndex = 0 Then
            flay_receive_static = 0 '普通采集
            Button1.Text = "产品调试、检验"
            Timer1.Enabled = True
            Me.Width = 949
            Me.Height = 358
            TabControl1.Height = 328
            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            Me.Width = 949
            Me.Height = 358
            TabControl1.Height = 328
            ' The second tab is the only one here that selects mode 2, so Timer1_Tick sends the
            ' 53-register request starting at 0x0100.
            flay_receive_static = 2 '普通采集
            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 2 Then
            Me.Width = 949
            Me.Height = 588
            TabControl1.Height = 568

            flay_receive_arer = 0
            flay_receive_static = 0 '普通采集

            Timer1.Enabled = True
        ElseIf TabControl1.SelectedIndex = 3 Then
            flay_receive_static = 0 '普通采集

            Timer1.Enabled = True
            ' Opening the fourth tab resets the send, receive and error counters and clears the
            ' log.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0
            RichTextBox_receive.Text = ""
            ' The text of the receive-area button decides the layout. When the area is hidden,
            ' flay_receive_arer is 0 and saving is disabled; when it is shown, flay_receive_arer
            ' is 55 and saving is enabled.
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0 '普通采集
                Me.Width = 949
                TabControl1.Height = 114
                Me.Height = 137 '94 + 43
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = 55 '普通采集
                Me.Width = 949
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If
    End Sub

    Private Sub HP08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo err_

        ' Polling stops before the port is closed so that no tick writes to a port that is being
        ' shut.
        Timer1.Enabled = False
        Call TimeDelay(100)
        If SerialPort1.IsOpen Then ClosePortOnItsOwnThread(SerialPort1)
        Exit Sub
err_:
        On Error GoTo 0
    End Sub

    Private Sub HP08_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The timing assumes 80-byte frames with 11 bits per byte on the wire.
        Dim bytecount As Integer = 80                 '每帧字节数
        ' bytecount*11*1000/baud is the transfer time in ms. This expression is a tenth of that,
        ' and multiplying by 200 makes the poll interval about 20 transfer times. At 9600 baud,
        ' 88000/9600 = 9.17 rounds to 9, giving 1800 ms.
        autosend_time = CInt(bytecount * 11 * 100 / com_baud)
        autosend_time = autosend_time * 200   '20141027撤销缩短3倍
        ' The interval never goes below 300 ms. At 115200 baud the formula gives CInt(0.76) = 1,
        ' times 200 = 200, which is raised to 300.
        If (autosend_time < 300) Then autosend_time = 300
        TextBox_vrange.Text = select_v_range
        TextBox_irange.Text = select_I_range
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        ' This is the full transfer time of one 80-byte frame in ms. At 9600 baud, 880000/9600 =
        ' 91.67 rounds to 92, and DataReceived waits that long before reading.
        send_delay_time = CInt(bytecount * 11 * 1000 / com_baud)   '自动发送等待延时
        ' Long delays at slow rates are cut by 50 ms, so at 4800 baud 183 becomes 133.
        If (send_delay_time > 100) Then send_delay_time = send_delay_time - 50
        ' Each max starts at a low sentinel and each min at a high one, so the first sample
        ' replaces both; sums and averages start at zero.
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

        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0
        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0


        calt_count = 0
        calt_all_count = 11
        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0       '普通采集
        Button_save_receive.Enabled = False
        ' When flay_clat_static is True, the debug-mode button is hidden and only normal reading
        ' is offered.
        If (flay_clat_static = True) Then
            Button1.Visible = False
        End If

        Me.Width = 949
        Me.Height = 358
        TabControl1.Height = 328

        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)
        ' The port is closed first so that the settings below, taken from the shared com_ values,
        ' can be applied.
        If (SerialPort1.IsOpen) Then
            SerialPort1.Close()
        End If
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)
        ' Polling only starts if the port is open after OpenPort.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0    '普通采集
        flay_receive_arer = 0      '普通采集
        flay_display_static = 0
        RadioButton_jt.Checked = True
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub


    ''' <summary>
    ''' Each tick sends one 8-byte read request for the current mode and then updates the send
    ''' counter. In a mode other than 0, 2 or 3 no frame is written, but the counters still move.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo err_
        Dim sendData(5) As Byte
        Dim crc_value As Integer
        ' In display mode 1, the value boxes are blanked before each poll.
        If (flay_display_static = 1) Then
            TextBox_V1.Text = ""
            TextBox_V2.Text = ""
            TextBox_V3.Text = ""
            TextBox_V4.Text = ""
            TextBox_V5.Text = ""
            TextBox_V6.Text = ""
            TextBox_V7.Text = ""
            TextBox_V8.Text = ""
            TextBox_I1.Text = ""
            TextBox_I2.Text = ""
            TextBox_I3.Text = ""
            TextBox_I4.Text = ""
            TextBox_I5.Text = ""
            TextBox_I6.Text = ""
            TextBox_I7.Text = ""
            TextBox_I8.Text = ""

            TextBox_DV1.Text = ""
            TextBox_DV2.Text = ""
            TextBox_DV3.Text = ""
            TextBox_DV4.Text = ""
            TextBox_DV5.Text = ""
            TextBox_DV6.Text = ""
            TextBox_DV7.Text = ""
            TextBox_DV8.Text = ""
            TextBox_DI1.Text = ""
            TextBox_DI2.Text = ""
            TextBox_DI3.Text = ""
            TextBox_DI4.Text = ""
            TextBox_DI5.Text = ""
            TextBox_DI6.Text = ""
            TextBox_DI7.Text = ""
            TextBox_DI8.Text = ""

            TextBox_P1.Text = ""
            TextBox_P2.Text = ""
            TextBox_P3.Text = ""
            TextBox_P4.Text = ""
            TextBox_P5.Text = ""
            TextBox_P6.Text = ""
            TextBox_P7.Text = ""
            TextBox_P8.Text = ""
        End If

        If (flay_receive_static = 0) Then        'model
            ' The frame is address, function 3, start register high/low and register count
            ' high/low. Here the start is 0 and the count is 76, whose 157-byte reply DataReceived
            ' expects.
            sendData(0) = select_addr_value
            sendData(1) = 3
            sendData(2) = 0
            sendData(3) = 0
            sendData(4) = 0
            sendData(5) = 76
            ' The CRC covers bytes 0 to 5, since UBound is 5. ReDim Preserve then grows the array
            ' to 8 bytes, keeping the header, and the CRC is appended low byte first.
            crc_value = CRC16(sendData, UBound(sendData))
            ReDim Preserve sendData(7)
            sendData(6) = crc_value Mod 256
            sendData(7) = crc_value \ 256
            SerialPort1.Write(sendData, 0, 8)
        ElseIf (flay_receive_static = 2) Then      '小小触模式下 PF_array;Q_array；S_array;F_array;
            ' Start register 0x0100, count 0x35 = 53.
            sendData(0) = select_addr_value
            sendData(1) = 3
            sendData(2) = 1
            sendData(3) = 0
            sendData(4) = 0
            sendData(5) = &H35
            crc_value = CRC16(sendData, UBound(sendData))
            ReDim Preserve sendData(7)
            sendData(6) = crc_value Mod 256
            sendData(7) = crc_value \ 256
            SerialPort1.Write(sendData, 0, 8)
        ElseIf (flay_receive_static = 3) Then
            ' Start register 41, count 34, matching the 34 registers split out by mode 3 of
            ' DataReceived.
            sendData(0) = select_addr_value
            sendData(1) = 3
            sendData(2) = 0
            sendData(3) = 41
            sendData(4) = 0
            sendData(5) = 34    '&H22
            crc_value = CRC16(sendData, UBound(sendData))
            ReDim Preserve sendData(7)
            sendData(6) = crc_value Mod 256
            sendData(7) = crc_value \ 256
            SerialPort1.Write(sendData, 0, 8)
        End If

        ' If no CRC-valid reply has set the flag to 88 since the previous send, the shown error
        ' count is refreshed from the two counters.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' The flag is reset here, and only a CRC-valid reply in mode 0, 2 or 3 sets it to 88.
        flay_receive_error = 55
        ' Logging the sent frame requires the third tab and flay_receive_arer 55. VB's And
        ' evaluates both sides.
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then
            Dim ShowData As String = ""
            For Each sda As Byte In sendData
                ShowData = ShowData & String.Format("{0:X2} ", sda)
            Next
            ' Appends the send number, then an unpadded H:M:S time (9:05:03 appears as 9:5:3),
            ' then the frame in hex.
            RichTextBox_receive.Text = _
            RichTextBox_receive.Text & _
            "发送:第" & send_data_count & " 次  " & _
            Now.Hour & ":" & _
       Now.Minute & ":" & _
       Now.Second & " " & _
            ShowData & vbCrLf
        End If
        Exit Sub
err_:
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Lets through digits, backspace (Chr 8) and a decimal point; every other key is swallowed by
    ''' setting Handled.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If (Char.IsDigit(e.KeyChar) = True) Or (e.KeyChar = Chr(8)) Or (e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_irange_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If (Char.IsDigit(e.KeyChar) = True) Or (e.KeyChar = Chr(8)) Or (e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Only digits and backspace are allowed, because the interval is a whole number of ms.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If (Char.IsDigit(e.KeyChar) = True) Or (e.KeyChar = Chr(8)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends a function-6 frame that writes 0x1234 into register 0x00CE. In mode 1, DataReceived
    ''' shows the 8-byte reply.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo err_
        'FC 06 00 CE 12 34   EE6D
        Dim sendData(5) As Byte
        Dim crc_value As Integer
        sendData(0) = select_addr_value
        sendData(1) = 6
        sendData(2) = 0
        sendData(3) = &HCE   '206
        sendData(4) = &H12
        sendData(5) = &H34
        crc_value = CRC16(sendData, UBound(sendData))
        ReDim Preserve sendData(7)
        sendData(6) = crc_value Mod 256
        sendData(7) = crc_value \ 256
        SerialPort1.Write(sendData, 0, 8)
        Exit Sub
err_:
        On Error GoTo 0
    End Sub

    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        If CheckBox_sendtime.Checked = True Then
            Dim send_time As Integer
            ' Val stops at the first non-numeric character and yields 0 for text with no leading
            ' number, which falls into the reset branch.
            send_time = Val(TextBox_sendtime.Text)
            ' Accepts 20 to 10000 ms. Any other value resets both the interval and the box to 200
            ' ms and shows a warning.
            If (send_time > 19) And (send_time < 10001) Then
                Timer1.Interval = send_time
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo, "提示")
            End If
            ' The box stays locked while the custom interval is in force. Unchecking unlocks it
            ' and sets 200 ms, not the baud-derived interval from HP08_Load.
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If
    End Sub

    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        On Error GoTo err_
        '调零 FD 06 00 CE C0
        Dim sendData(5) As Byte
        Dim crc_value As Integer
        ' Builds an 8-byte frame: address, 0xCE, 0xC0, three zero bytes, then the CRC low byte
        ' first. Button_max and Button_hand_cal use the same layout and differ in the third byte.
        sendData(0) = select_addr_value
        sendData(1) = &HCE
        sendData(2) = &HC0
        sendData(3) = 0
        sendData(4) = 0
        sendData(5) = 0
        crc_value = CRC16(sendData, UBound(sendData))
        ReDim Preserve sendData(7)
        sendData(6) = crc_value Mod 256
        sendData(7) = crc_value \ 256
        SerialPort1.Write(sendData, 0, 8)
        Exit Sub
err_:
        On Error GoTo 0
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Clears only the hex display; the parsed arrays keep their values.
        TextBoxRecieve.Text = ""
    End Sub

    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo err_
        '校正 FD 06 00 CE C1
        Dim sendData(5) As Byte
        Dim crc_value As Integer
        ' Same frame layout as Button_zero, with 0xC1 in the third byte.
        sendData(0) = select_addr_value
        sendData(1) = &HCE
        sendData(2) = &HC1
        sendData(3) = 0
        sendData(4) = 0
        sendData(5) = 0
        crc_value = CRC16(sendData, UBound(sendData))
        ReDim Preserve sendData(7)
        sendData(6) = crc_value Mod 256
        sendData(7) = crc_value \ 256
        SerialPort1.Write(sendData, 0, 8)
        Exit Sub
err_:
        On Error GoTo 0

    End Sub

    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        Dim cal_value As Byte
        On Error GoTo err_

        '手动校正 FD 06 00 CE C2
        Dim sendData(5) As Byte
        Dim crc_value As Integer
        Dim arrr(3) As Double
        ' Same frame layout, with 0xC2 in the third byte and cal_value as the last data byte
        ' before the CRC.
        sendData(0) = select_addr_value
        sendData(1) = &HCE
        sendData(2) = &HC2
        sendData(3) = 0
        sendData(4) = 0
        sendData(5) = cal_value
        crc_value = CRC16(sendData, UBound(sendData))
        ReDim Preserve sendData(7)
        sendData(6) = crc_value Mod 256
        sendData(7) = crc_value \ 256
        SerialPort1.Write(sendData, 0, 8)
        Exit Sub
err_:
        On Error GoTo 0
    End Sub

    Private Sub TextBox_calt_count_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Accepts only digits and backspace; any other key is marked handled and dropped.
        If (Char.IsDigit(e.KeyChar) = True) Or (e.KeyChar = Chr(8)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
