' Polls a metering device over SerialPort1 and decodes its replies into the measurement fields
' shared with the rest of AG4C. Timer1_Tick sends an eight-byte read request at each interval, and
' SerialPort_DataReceived, running on the port's worker thread, checks the CRC, unpacks the
' registers into V_array, I_array, P_array, PF_array, Q_array, S_array and the totals, then hands
' a hex dump to the UI through Invoke. The flag flay_receive_static decides how a reply is parsed:
' 0 expects the 67-byte measurement reply and 1 the 8-byte reply to frames sent from the debug
' view. Button1 switches between those two modes, and AG4C_Load derives the poll interval and
' receive delay from com_baud before it opens the port and starts the timer.
Partial Public Class AG4C
    Inherits Form

    '接收线程
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any runtime error, such as the port closing mid-read or an index past a short buffer,
        ' jumps to exitsub and the frame is dropped without notice.
        On Error GoTo exitsub
        Dim RCount As Integer     '接收字节数
        Dim crc_data_original As Integer
        Dim i2 As Integer
        ' TimeDelay is called with send_delay_time, which AG4C_Load sizes from an 80-byte frame
        ' and com_baud, before BytesToRead is sampled, so the count covers whatever arrived during
        ' that pause.
        TimeDelay(send_delay_time)

        RCount = SerialPort1.BytesToRead
        '测量数据显示
        If flay_receive_static = 0 Then

            ' Timer1_Tick asks for 31 registers, so a full reply is 3 header bytes + 62 data bytes
            ' + 2 CRC bytes = 67; with fewer bytes nothing is read and they stay in the port
            ' buffer for a later event.
            If RCount > 66 Then
                Dim ReadBuffer(RCount - 1) As Byte
                Dim inputStr As String = ""
                Dim receive_array As Byte
                ' All counted bytes are read; fields come from fixed offsets 0 to 66, so any extra
                ' bytes appear only in the hex dump.
                SerialPort1.Read(ReadBuffer, 0, RCount)
                '调试时正确的显示
                crc_data_original = ReadBuffer(65) + ReadBuffer(66) * 256
                If CRC16(ReadBuffer, 64) = crc_data_original Then
                    ' 88 marks that a valid measurement reply arrived since the last poll;
                    ' Timer1_Tick sets it back to 55 after each send and skips the error-count
                    ' update while it is still 88.
                    flay_receive_error = 88
                    ' Each register is two bytes, high byte first: register n sits at bytes 3+2n
                    ' and 4+2n, so voltages are registers 0 to 2 and currents registers 3 to 5.
                    V_array(0) = ReadBuffer(3) * 256 + ReadBuffer(4)
                    V_array(1) = ReadBuffer(5) * 256 + ReadBuffer(6)
                    V_array(2) = ReadBuffer(7) * 256 + ReadBuffer(8)

                    I_array(0) = ReadBuffer(9) * 256 + ReadBuffer(10)
                    I_array(1) = ReadBuffer(11) * 256 + ReadBuffer(12)
                    I_array(2) = ReadBuffer(13) * 256 + ReadBuffer(14)

                    ' i2 is the running register index; starting at 6 puts P_array(0) at bytes 15
                    ' and 16.
                    i2 = 6
                    '            21H 21L    P_AH P_AL   P_BH P_BL   P_CH P_CL
                    '            22H 22L    P_AH P_AL   P_BH P_BL   P_CH P_CL
                    P_array(0) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    ' Turns the unsigned 16-bit word into a signed two's-complement value: a raw
                    ' 0xFFF6 (65526) becomes -(65536 - 65526) = -10, while anything up to 0x7FFF
                    ' stays positive.
                    If P_array(0) > &H7FFF Then P_array(0) = -(&H10000 - P_array(0))
                    P_array(1) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If P_array(1) > &H7FFF Then P_array(1) = -(&H10000 - P_array(1))
                    P_array(2) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If P_array(2) > &H7FFF Then P_array(2) = -(&H10000 - P_array(2))

                    '            23H 23L PFA_H PFA_L PFB_H PFB_L PFC_H PFC_L
                    PF_array(0) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If PF_array(0) > &H7FFF Then PF_array(0) = -(&H10000 - PF_array(0))
                    PF_array(1) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If PF_array(1) > &H7FFF Then PF_array(1) = -(&H10000 - PF_array(1))
                    PF_array(2) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If PF_array(2) > &H7FFF Then PF_array(2) = -(&H10000 - PF_array(2))
                    '           24H 24L  P_ALL_H P_ALL_L 
                    P_ALL = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    ' Same signed conversion written as a subtraction: 65526 - 65536 = -10.
                    If P_ALL > &H7FFF Then P_ALL = P_ALL - 65536
                    Q_ALL = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If Q_ALL > &H7FFF Then Q_ALL = Q_ALL - 65536
                    '           25H 25    PF_H PF_L   F_H F_L
                    PF_ALL = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If PF_ALL > &H7FFF Then PF_ALL = PF_ALL - 65536
                    ' Register 15 is kept unsigned, so no sign conversion follows it.
                    F = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    '           26H 26L   FKWH_H FKWH_HL FKWH_LH FKWH_LL  
                    FKWH = ReadBuffer(3 + i2 * 2) * 16777216.0 + ReadBuffer(4 + i2 * 2) * 65536 + ReadBuffer(5 + i2 * 2) * 256 + ReadBuffer(6 + i2 * 2)
                    ' Steps two registers because each counter takes four bytes.
                    i2 = i2 + 2
                    '           27H 27L   FKVAH_H FKVAH_HL FKVAH_LH FKVAH_LL  
                    FKVAH = ReadBuffer(3 + i2 * 2) * 16777216.0 + ReadBuffer(4 + i2 * 2) * 65536 + ReadBuffer(5 + i2 * 2) * 256 + ReadBuffer(6 + i2 * 2)
                    i2 = i2 + 2
                    '           28H 28L   NKWH_H NKWH_HL NKWH_LH NKWH_LL  
                    NKWH = ReadBuffer(3 + i2 * 2) * 16777216.0 + ReadBuffer(4 + i2 * 2) * 65536 + ReadBuffer(5 + i2 * 2) * 256 + ReadBuffer(6 + i2 * 2)
                    i2 = i2 + 2
                    '           29H 29L   NKVAH_H NKVAH_HL NKVAH_LH NKVAH_LL    
                    NKVAH = ReadBuffer(3 + i2 * 2) * 16777216.0 + ReadBuffer(4 + i2 * 2) * 65536 + ReadBuffer(5 + i2 * 2) * 256 + ReadBuffer(6 + i2 * 2)
                    i2 = i2 + 2
                    '           20H 20L   DATA60_H DATA60_L 
                    '           20H 20L   DATA61_H DATA61_L 
                    i2 = 24
                    Q_array(0) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If Q_array(0) > &H7FFF Then Q_array(0) = -(&H10000 - Q_array(0))
                    Q_array(1) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If Q_array(1) > &H7FFF Then Q_array(1) = -(&H10000 - Q_array(1))
                    Q_array(2) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If Q_array(2) > &H7FFF Then Q_array(2) = -(&H10000 - Q_array(2))

                    ' Registers 27 to 29 are taken unsigned, unlike the per-phase P, PF and Q
                    ' values above.
                    S_array(0) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    S_array(1) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    S_array(2) = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1

                    ' Register 30, at bytes 63 and 64, is the last data register, right before the
                    ' CRC at 65.
                    S_ALL = ReadBuffer(3 + i2 * 2) * 256 + ReadBuffer(4 + i2 * 2)
                    i2 = i2 + 1
                    If S_ALL > &H7FFF Then S_ALL = S_ALL - 65536

                    ' Builds a space-separated two-digit uppercase hex dump of every received
                    ' byte; bytes 1 and 3 give "01 03 ".
                    For Each receive_array In ReadBuffer
                        inputStr = inputStr + String.Format("{0:X2} ", receive_array)
                    Next
                    ' DataReceived is raised on a thread-pool thread, so the dump reaches the UI
                    ' by Invoke on TextBoxRecieve with the RecieveRefresh delegate.
                    TextBoxRecieve.Invoke(RecieveRefresh, inputStr)
                End If


            End If
        ElseIf flay_receive_static = 1 Then
            '密码模式显示
            If RCount > 7 Then
                ' Needs at least eight bytes: the CRC at indices 6 and 7 covers bytes 0 to 5. This
                ' branch only dumps the frame; it sets no measurement fields and leaves
                ' flay_receive_error unchanged.
                Dim ReadBuffer(RCount - 1) As Byte
                Dim inputStr As String = ""
                Dim receive_array As Byte
                SerialPort1.Read(ReadBuffer, 0, RCount)
                crc_data_original = ReadBuffer(6) + ReadBuffer(7) * 256
                If CRC16(ReadBuffer, 5) = crc_data_original Then
                    For Each receive_array In ReadBuffer
                        inputStr = inputStr + String.Format("{0:X2} ", receive_array)
                    Next
                    TextBoxRecieve.Invoke(RecieveRefresh, inputStr)

                End If
            End If

        End If
        Exit Sub

exitsub: Exit Sub
    End Sub


    ''' <summary>
    ''' The button caption is the mode state, so both branches depend on these exact caption
    ''' literals; switching views also resizes the form to the layout for that view.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "产品调试、检验" Then
            Button1.Text = "产品读数"
            TextBoxRecieve.Text = ""
            Me.Width = 931
            Me.Height = 508
            TabControl1.Height = 468

            ' Polling stops first so no read requests go out while the receive side is about to
            ' expect the short reply.
            Timer1.Enabled = False
            ' The command buttons stay disabled across the send so their frames cannot be sent in
            ' between send_mima_progarm's frame and its reply.
            Button1.Enabled = False
            Button_zero.Enabled = False
            Button_max.Enabled = False
            Button_hand_cal.Enabled = False
            Button_init.Enabled = False

            ' Must be set before send_mima_progarm so its reply is parsed by the 8-byte branch of
            ' SerialPort_DataReceived.
            flay_receive_static = 1
            TimeDelay(autosend_time)
            TextBoxRecieve.Text = ""
            send_mima_progarm()
            ' Waits one more poll interval for the reply before the buttons come back.
            TimeDelay(autosend_time)
            Button1.Enabled = True
            Button_zero.Enabled = True
            Button_max.Enabled = True
            Button_hand_cal.Enabled = True
            Button_init.Enabled = True

        ElseIf Button1.Text = "产品读数" Then
            Button1.Text = "产品调试、检验"
            Me.Width = 931
            Me.Height = 358
            TabControl1.Height = 328
            ' Measurement parsing is restored before the timer restarts so the first poll reply is
            ' decoded into fields.
            flay_receive_static = 0
            Timer1.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Resizes the form for each tab and sets flay_receive_arer, which Timer1_Tick reads to decide
    ''' whether to log sent frames.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        Dim active_form As Form
        active_form = ActiveForm
        active_form.StartPosition = FormStartPosition.CenterScreen
        If TabControl1.SelectedIndex = 0 Then
            ' On tab 0 the height follows Button1's mode, using the same two sizes that
            ' Button1_Click sets.
            If Button1.Text = "产品调试、检验" Then
                Me.Width = 931
                Me.Height = 358
                TabControl1.Height = 328
            ElseIf Button1.Text = "产品读数" Then
                Me.Width = 931
                Me.Height = 508
                TabControl1.Height = 468
            End If

            flay_receive_arer = 0
        ElseIf TabControl1.SelectedIndex = 1 Then
            Me.Width = 881
            Me.Height = 496
            TabControl1.Height = 468
            flay_receive_arer = 0

        ElseIf TabControl1.SelectedIndex = 2 Then
            ' Each time tab 2 is entered the send, receive and error counters restart and the log
            ' is cleared.
            send_data_count = 0
            receive_data_count = 0
            TextBox_send_count.Text = 0
            TextBox_receive_count.Text = 0
            TextBox_error_count.Text = 0

            RichTextBox_receive.Text = ""
            ' Button_display_receive's caption holds the show/hide state: with the log hidden,
            ' flay_receive_arer 0 stops logging and saving is disabled; with it shown, 55 turns on
            ' logging in Timer1_Tick.
            If Button_display_receive.Text = "显示接收区" Then
                flay_receive_arer = 0
                Me.Width = 543
                TabControl1.Height = 114
                Me.Height = 137
                Button_save_receive.Enabled = False
            ElseIf Button_display_receive.Text = "关闭接收区" Then
                flay_receive_arer = 55
                Me.Width = 543
                TabControl1.Height = 274
                Me.Height = 308
                Button_save_receive.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped and a pause taken before the port is closed, so no poll write is in
    ''' progress during the close; errors on shutdown are ignored.
    ''' </summary>
    Private Sub AG4C_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo exitsub1
        Timer1.Enabled = False
        TimeDelay(100)
        If SerialPort1.IsOpen = True Then
            ClosePortOnItsOwnThread(SerialPort1)
        End If
        Exit Sub
exitsub1: Exit Sub
    End Sub

    Private Sub AG4C_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '启动自动计时
        Dim byte_count As Integer
        byte_count = 80
        ' At 9600 baud 80 * 110 / 9600 is about 0.92, and times 200 it is no more than 200, so the
        ' interval ends up at 200 ms.
        autosend_time = byte_count * 110 / com_baud
        autosend_time = autosend_time * 200 '200个字符输入时间
        ' The floor stops fast baud rates from polling more often than every 200 ms.
        If autosend_time < 200 Then
            autosend_time = 200
        End If

        TextBox_vrange.Text = select_v_range
        TextBox_irange.Text = select_I_range
        ' Timer1's interval and the shown send time both start from the computed value;
        ' CheckBox_sendtime can override it later.
        Me.Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time


        ' At 9600 baud 80 * 11000 / 9600 is about 92 ms and is kept; at 4800 baud it is about 183,
        ' which is reduced by 50 to about 133.
        send_delay_time = byte_count * 11000 / com_baud
        If send_delay_time > 100 Then
            send_delay_time = send_delay_time - 50
        End If




        TabPage1.Text = "显示"
        GroupBox_A.Text = "A相"
        GroupBox_B.Text = "B相"
        GroupBox_C.Text = "C相"

        ' Statistics start with each max seeded low, each min seeded high and the sums and
        ' averages zeroed; CheckBox_en_calt_count_CheckedChanged repeats this reset.
        max_ia_value = 0 '电流幅度
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = 0
        max_ib_value = 0 '电流幅度
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = 0
        max_ic_value = 0 '电流幅度
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = 0
        max_vb_value = 0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = 0
        max_vc_value = 0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -&H7FFF
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0
        max_pb_value = -&H7FFF
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0
        max_pc_value = -&H7FFF
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -&H7FFF
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0
        max_qb_value = -&H7FFF
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0
        max_qc_value = -&H7FFF
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -&H4FFF6
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = &H4FFF6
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
        ' The sample count starts at 11 here, while the checkbox handler uses 10 to 30000 when
        ' checked or 100 when unchecked.
        calt_all_count = 11


        '******************************************************************
        '串口数据收发区
        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0 '显示界面会一直刷新
        Button_save_receive.Enabled = False

        ' When flay_clat_static is True the view switch is hidden, leaving only the polling view.
        If flay_clat_static = True Then
            Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage1)
        ' PortName cannot be changed on an open SerialPort, so the port is closed before the com_*
        ' settings are applied.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If

        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity

        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        OpenPort(SerialPort1)  '打开串口
        ' Timer1 runs only if OpenPort left the port open; a failed open means no polling.
        Timer1.Enabled = SerialPort1.IsOpen '使能显示

        '开定时器显示
        flay_receive_static = 0 '测量返回值
        flay_receive_arer = 0
        RadioButton_jt.Checked = True
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Each tick sends one read request; the reply is handled separately in
    ''' SerialPort_DataReceived, and the interval set in AG4C_Load is sized from the baud rate to
    ''' leave time for it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '定时器时间到发送读数据指令
        On Error GoTo exitsub
        Dim crc As Integer
        Dim data_send(5) As Byte
        ' With RadioButton_dt selected (flay_display_static 1), every display box is blanked on
        ' each tick before new values arrive.
        If flay_display_static = 1 Then
            TextBox_VA.Text = ""
            TextBox_VB.Text = ""
            TextBox_VC.Text = ""
            TextBox_IA.Text = ""
            TextBox_IB.Text = ""
            TextBox_IC.Text = ""
            TextBox_PA.Text = ""
            TextBox_PB.Text = ""
            TextBox_PC.Text = ""
            TextBox_QA.Text = ""
            TextBox_QB.Text = ""
            TextBox_QC.Text = ""
            TextBox_SA.Text = ""
            TextBox_SB.Text = ""
            TextBox_SC.Text = ""
            TextBox_PFA.Text = ""
            TextBox_PFB.Text = ""
            TextBox_PFC.Text = ""
            TextBox_P.Text = ""
            TextBox_Q.Text = ""
            TextBox_S.Text = ""
            TextBox_PF.Text = ""
            TextBox_F.Text = ""
            TextBox_FKWH.Text = ""
            TextBox_NKWH.Text = ""
            TextBox_FKVAH.Text = ""
            TextBox_NKVAH.Text = ""

        End If


        ' Request layout: device address, function 3, start register 0x0000, count 0x001F = 31,
        ' then the CRC; 31 registers is what the 67-byte parse in SerialPort_DataReceived expects.
        data_send(0) = select_addr_value
        data_send(1) = 3 '测试命令03H
        data_send(2) = 0
        data_send(3) = 0
        data_send(4) = 0  ' 要读的寄存器的数量H
        data_send(5) = 31 ' 寄存器数量L
        ' UBound is 5, the last payload index; the array is then grown to eight bytes with the
        ' payload kept, and the CRC is stored low byte first, the order in which replies are
        ' checked.
        crc = CRC16(data_send, UBound(data_send))
        ReDim Preserve data_send(7)
        data_send(6) = crc Mod 256
        data_send(7) = crc \ 256

        '写串口
        SerialPort1.Write(data_send, 0, 8)

        ' flay_receive_error is set to 55 after every send and becomes 88 only on a valid
        ' measurement reply, so any other value here means the previous poll got no valid answer,
        ' and the error box is refreshed to sends minus receives.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count

        flay_receive_error = 55
        '接收区数据显示
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then
            Dim receive_array As Byte
            Dim inputStr As String = ""
            For Each receive_array In data_send
                inputStr = inputStr + String.Format("{0:X2} ", receive_array)
            Next
            RichTextBox_receive.Text = RichTextBox_receive.Text + "发送:第" + CStr(send_data_count) + " 次  " + CStr(Now.Hour) + ":" + CStr(Now.Minute) + ":" + CStr(Now.Second) + " " + inputStr + vbNewLine
        End If

        Exit Sub
exitsub: Exit Sub
    End Sub

    ''' <summary>
    ''' Accepts digits, backspace (ChrW(8)) and '.', and swallows every other key by setting
    ''' Handled.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        '只能输入小数点和数字
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        '只能输入小数点和数字
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Digits and backspace only, because the interval is whole milliseconds.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        '只能输入数字
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a function-6 frame with fixed payload bytes and the same CRC trailer as the poll
    ''' request; Button1_Click sends it after switching the receive side to 8-byte parsing.
    ''' </summary>
    Public Sub send_mima_progarm()
        '发密码
        On Error GoTo exitsub

        Dim crc As Integer
        Dim data_send(5) As Byte

        data_send(0) = select_addr_value ' 要设置的地址
        data_send(1) = 6 '写命令06H

        '密码and lcd密码
        data_send(2) = 0
        data_send(3) = &HCE
        data_send(4) = &H12
        data_send(5) = &H34
        crc = CRC16(data_send, UBound(data_send))
        ReDim Preserve data_send(7)

        data_send(6) = crc Mod 256
        data_send(7) = crc \ 256

        '写串口
        SerialPort1.Write(data_send, 0, 8)
        Exit Sub
exitsub: Exit Sub
    End Sub

    ''' <summary>
    ''' While checked, the text box is locked and its value is used as the poll interval; unchecking
    ''' unlocks it and resets to 200 ms, not to the value computed in AG4C_Load.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        If CheckBox_sendtime.Checked = True Then
            Dim time As Integer
            ' Val reads the leading number, so "250ms" gives 250 and text that is not numeric
            ' gives 0, which fails the 20 to 10000 inclusive check and falls back to 200.
            time = Val(TextBox_sendtime.Text)
            If time > 19 And time < 10001 Then
                Me.Timer1.Interval = time
            Else
                Me.Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.YesNo Or MsgBoxStyle.AbortRetryIgnore, "提示")

            End If
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Me.Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If

    End Sub

    ''' <summary>
    ''' These two radio buttons set flay_display_static, which Timer1_Tick reads to decide whether
    ''' to blank the display boxes on each tick.
    ''' </summary>
    Private Sub RadioButton_jt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_jt.CheckedChanged
        flay_display_static = 0
    End Sub

    Private Sub RadioButton_dt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dt.CheckedChanged
        flay_display_static = 1
    End Sub


    Private Sub Button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_zero.Click
        '归零
        On Error GoTo exitsub

        ' Frame: address, &HCE, sub-code &HC0, three zero bytes, then the CRC low byte first; it
        ' is sent with no wait, and any reply goes through the current mode of
        ' SerialPort_DataReceived.
        Dim crc As Integer
        Dim data_send(5) As Byte

        data_send(0) = select_addr_value ' 要设置的地址
        data_send(1) = &HCE '设置命令
        data_send(2) = &HC0 'C0L
        data_send(3) = 0 '数据00
        data_send(4) = 0
        data_send(5) = 0
        crc = CRC16(data_send, UBound(data_send))
        ReDim Preserve data_send(7)

        data_send(6) = crc Mod 256
        data_send(7) = crc \ 256

        '写串口
        SerialPort1.Write(data_send, 0, 8)

        Exit Sub
exitsub: Exit Sub
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxRecieve.Text = ""
    End Sub

    ''' <summary>
    ''' Same frame as Button_zero_Click except for sub-code &amp;HC1.
    ''' </summary>
    Private Sub Button_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_max.Click
        On Error GoTo exitsub

        Dim crc As Integer
        Dim data_send(5) As Byte

        data_send(0) = select_addr_value ' 要设置的地址
        data_send(1) = &HCE '设置命令
        data_send(2) = &HC1 'C1L
        data_send(3) = 0 '数据00
        data_send(4) = 0
        data_send(5) = 0
        crc = CRC16(data_send, UBound(data_send))
        ReDim Preserve data_send(7)

        data_send(6) = crc Mod 256
        data_send(7) = crc \ 256

        '写串口
        SerialPort1.Write(data_send, 0, 8)
        Exit Sub
exitsub: Exit Sub
    End Sub

    ''' <summary>
    ''' Sends a &amp;H5A frame whose third byte, hand_i_over, comes from the checked radio button,
    ''' and whose last payload byte carries a power-factor value only for the three PH options.
    ''' </summary>
    Private Sub Button_hand_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hand_cal.Click
        On Error GoTo exitsub

        Dim crc, counti As Integer
        Dim data_send(5) As Byte
        Dim pf_data(3) As Double
        Dim i_data As Byte
        If RadioButton_PHA.Checked = True Or RadioButton_PHB.Checked = True Or RadioButton_PHC.Checked = True Then
            For counti = 0 To 2
                ' pf_data counts half-steps of 0.00045 from 0.7071, offset from 24, with the sign
                ' of PF_array ignored. For 7100: (0.71 - 0.7071) / 0.00045 * 2 is about 12.9,
                ' rounds to 13, giving 24 - 13 = 11; for 7200: 57.3 rounds to 57, above 24, so 255
                ' + (24 - 57) = 222; for 7000: -31.6 rounds to -32, giving 24 + 32 = 56.
                If Math.Abs(PF_array(counti)) / 10000 > 0.7071 Then
                    If Math.Round(((Math.Abs(PF_array(counti)) / 10000) - 0.7071) / 0.00045 * 2) > 24 Then
                        pf_data(counti) = 255 + (24 - Math.Round(((Math.Abs(PF_array(counti)) / 10000) - 0.7071) / 0.00045 * 2))
                    Else
                        pf_data(counti) = 24 - Math.Round(((Math.Abs(PF_array(counti)) / 10000) - 0.7071) / 0.00045 * 2)
                    End If
                Else

                    pf_data(counti) = 24 - Math.Round(((Math.Abs(PF_array(counti)) / 10000) - 0.7071) / 0.00045 * 2)

                End If
            Next

        End If
        ' Defaults to 0, so current and voltage selections send a zero data byte.
        i_data = 0

        If RadioButton_IA.Checked = True Then
            ' hand_i_over is a class field, so the last sub-code chosen stays set after the click;
            ' if no radio button is checked, the previous value is sent again.
            hand_i_over = &HC2
        ElseIf RadioButton_VA.Checked = True Then
            hand_i_over = &HC3
        ElseIf RadioButton_IB.Checked = True Then
            hand_i_over = &HC4
        ElseIf RadioButton_VB.Checked = True Then
            hand_i_over = &HC5
        ElseIf RadioButton_IC.Checked = True Then
            hand_i_over = &HC6
        ElseIf RadioButton_VC.Checked = True Then
            hand_i_over = &HC7
        ElseIf RadioButton_PHA.Checked = True Then
            hand_i_over = &HC9
            i_data = (pf_data(0)) Mod 256
        ElseIf RadioButton_PHB.Checked = True Then
            hand_i_over = &HCA
            i_data = (pf_data(1)) Mod 256
        ElseIf RadioButton_PHC.Checked = True Then
            hand_i_over = &HCB
            i_data = (pf_data(2)) Mod 256
        End If
        data_send(0) = select_addr_value ' 要设置的地址
        data_send(1) = &H5A
        data_send(2) = hand_i_over
        data_send(3) = 0
        data_send(4) = 0
        data_send(5) = i_data
        crc = CRC16(data_send, UBound(data_send))
        ReDim Preserve data_send(7)

        data_send(6) = crc Mod 256
        data_send(7) = crc \ 256

        '写串口
        SerialPort1.Write(data_send, 0, 8)
        Exit Sub
exitsub: Exit Sub
    End Sub

    Private Sub TextBox_calt_count_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_calt_count.KeyPress
        '只能输入数字
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When checked, a sample count from 10 to 30000 inclusive is taken, otherwise 10 with a
    ''' prompt; when unchecked, 100. Then every running statistic and calt_count are cleared so the
    ''' new count starts from an empty set.
    ''' </summary>
    Private Sub CheckBox_en_calt_count_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_en_calt_count.CheckedChanged
        '判断要采样几个数
        If CheckBox_en_calt_count.Checked = True Then
            Dim ncount As Integer
            ncount = Val(TextBox_calt_count.Text)
            If ncount > 9 And ncount < 30001 Then
                calt_all_count = ncount
            Else
                calt_all_count = 10
                TextBox_calt_count.Text = 10
                MsgBox("请输入10到30000之间！", MsgBoxStyle.YesNo Or MsgBoxStyle.AbortRetryIgnore, "提示")

            End If
            TextBox_calt_count.Enabled = False
        Else
            TextBox_calt_count.Enabled = True
            calt_all_count = 100
            TextBox_calt_count.Text = 100
        End If

        ' The seeds match AG4C_Load's: current and voltage mins start at &H7FFF (32767), per-phase
        ' power maxima at -&H7FFF, and total P and Q maxima at -&H4FFF6.
        max_ia_value = 0 '电流幅度
        min_ia_value = &H7FFF
        avg_ia_value = 0
        all_ia_value = 0
        max_ib_value = 0 '电流幅度
        min_ib_value = &H7FFF
        avg_ib_value = 0
        all_ib_value = 0
        max_ic_value = 0 '电流幅度
        min_ic_value = &H7FFF
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0
        min_va_value = &H7FFF
        avg_va_value = 0
        all_va_value = 0
        max_vb_value = 0
        min_vb_value = &H7FFF
        avg_vb_value = 0
        all_vb_value = 0
        max_vc_value = 0
        min_vc_value = &H7FFF
        avg_vc_value = 0
        all_vc_value = 0

        max_pa_value = -&H7FFF
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0
        max_pb_value = -&H7FFF
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0
        max_pc_value = -&H7FFF
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -&H7FFF
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0
        max_qb_value = -&H7FFF
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0
        max_qc_value = -&H7FFF
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        max_p_value = -&H4FFF6
        min_p_value = &H4FFF6
        avg_p_value = 0
        all_p_value = 0
        max_q_value = -&H4FFF6
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0
        max_s_value = 0
        min_s_value = &H4FFF6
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

        ' Zeroing calt_count restarts the sample counter together with the cleared sums.
        calt_count = 0

    End Sub

End Class
