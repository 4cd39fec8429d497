' Shapes a measurement form from settings chosen elsewhere, opens the serial port, and polls a
' device on a timer. Load shows or hides the range fields and value boxes, resets the statistics,
' derives the poll interval from the baud rate, reopens the port, and starts Timer1 only if the
' port opened. Each Timer1 tick writes one 8-byte request in Modbus RTU read-holding-registers
' form (address, function code 3, register address, register count, CRC low then high). The
' request is picked by flay_receive_static, and flay_receive_error is set to 55 after each send.
' The key-press handlers limit what can be typed, send_mima_progarm writes one fixed function-6
' frame, and the checkbox locks or frees the poll interval.
Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

    Private Sub DUL24X_V5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The second character of select_produce_name (Mid is 1-based) picks which range and
        ' channel fields appear: "U" shows voltage only, "I" shows current only, and "P", "H" or
        ' anything else shows both. A name shorter than two characters gives an empty Mid result
        ' and falls into Else.
        If (Mid(select_produce_name, 2, 1) = "U") Then        '只显示电压
            Label_vrange.Visible = True            '装置范围标识
            Label_irange.Visible = False      '电流范围标识
            Label_v_channl.Visible = True
            Label_i_channl.Visible = False     '电流通道标识

            TextBox_vrange.Visible = True     '装置电压量程
            TextBox_irange.Visible = False    '装置电流量程
            TextBox_v_channl.Visible = True    '电压通道
            TextBox_i_channl.Visible = False    '电流通道

        ElseIf (Mid(select_produce_name, 2, 1) = "I") Then    '只显示电流
            Label_vrange.Visible = False    '装置范围标识
            Label_irange.Visible = True     '电流范围标识
            Label_v_channl.Visible = False
            Label_i_channl.Visible = True    '电流通道标识

            TextBox_vrange.Visible = False       '装置电压
            TextBox_irange.Visible = True    '装置电流量程
            TextBox_v_channl.Visible = False    '电压通道
            TextBox_i_channl.Visible = True    '电流通道
        ElseIf (Mid(select_produce_name, 2, 1) = "P") Then
            Label_vrange.Visible = True    '装置范围标识
            Label_irange.Visible = True     '电流范围标识
            Label_v_channl.Visible = True
            Label_i_channl.Visible = True    '电流通道标识

            TextBox_vrange.Visible = True      '装置电压量程
            TextBox_irange.Visible = True       '装置电流量程
            TextBox_v_channl.Visible = True        '电压通道
            TextBox_i_channl.Visible = True     '电流通道
        ElseIf (Mid(select_produce_name, 2, 1) = "H") Then
            Label_vrange.Visible = True    '装置范围标识
            Label_irange.Visible = True     '电流范围标识
            Label_v_channl.Visible = True
            Label_i_channl.Visible = True    '电流通道标识

            TextBox_vrange.Visible = True      '装置电压量程
            TextBox_irange.Visible = True       '装置电流量程
            TextBox_v_channl.Visible = True        '电压通道
            TextBox_i_channl.Visible = True     '电流通道
        Else
            Label_vrange.Visible = True    '装置范围标识
            Label_irange.Visible = True     '电流范围标识
            Label_v_channl.Visible = True
            Label_i_channl.Visible = True    '电流通道标识


            TextBox_vrange.Visible = True     '装置电压量程
            TextBox_irange.Visible = True    '装置电流量程
            TextBox_v_channl.Visible = True    '电压通道
            TextBox_i_channl.Visible = True    '电流通道

        End If


        ' The poll interval scales inversely with baud rate and is floored at 300 ms. At 9600
        ' baud, 80*110/9600 ≈ 0.917 and *200 ≈ 183, so 300 is used. At 1200 baud, 80*110/1200 ≈
        ' 7.33 and *200 ≈ 1467.
        Dim frame_bits As Integer = 80
        autosend_time = frame_bits * 110 / com_baud
        autosend_time = autosend_time * 200
        If (autosend_time < 300) Then autosend_time = 300

        ' Echo the settings chosen before this form opened, so the user sees the ranges and
        ' channels in use.
        TextBox_fbl.Text = vi_range

        TextBox_vrange.Text = select_v_range

        TextBox_irange.Text = select_I_range

        TextBox_v_channl.Text = select_v_channal
        TextBox_i_channl.Text = select_i_channal
        ' Keep the channel selections in v_channal and i_channal as well as in the text boxes, for
        ' other code to read.
        v_channal = select_v_channal
        i_channal = select_i_channal


        ' Interval is in milliseconds and must be positive; the 300 floor above guarantees that
        ' for any positive baud rate. The same value is shown in TextBox_sendtime so the checkbox
        ' handler starts from it.
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time
        '串口发送的时间
        send_delay_time = frame_bits * 11000 / com_baud
        If (send_delay_time > 100) Then send_delay_time = send_delay_time - 50

        ' Hide all 24 label/box pairs first, so the branch below only has to switch on the first N
        ' pairs for the channel count in flay_v_i.
        Label_vi1.Visible = False
        TextBox_VI1.Visible = False
        Label_vi2.Visible = False
        TextBox_VI2.Visible = False
        Label_vi3.Visible = False
        TextBox_VI3.Visible = False
        Label_vi4.Visible = False
        TextBox_vi4.Visible = False

        Label_vi5.Visible = False
        TextBox_vi5.Visible = False

        Label_vi6.Visible = False
        TextBox_Vi6.Visible = False
        Label_vi7.Visible = False
        TextBox_Vi7.Visible = False
        Label_vi8.Visible = False
        TextBox_Vi8.Visible = False
        Label_vi9.Visible = False
        TextBox_vi9.Visible = False
        Label_vi10.Visible = False
        TextBox_vi10.Visible = False
        Label_vi11.Visible = False
        TextBox_vi11.Visible = False
        Label_vi12.Visible = False
        TextBox_vi12.Visible = False
        Label_vi1.Visible = False
        TextBox_VI1.Visible = False


        Label_vi13.Visible = False
        TextBox_vi13.Visible = False
        Label_vi14.Visible = False
        TextBox_vi14.Visible = False
        Label_vi15.Visible = False
        TextBox_vi15.Visible = False


        Label_vi16.Visible = False
        TextBox_vi16.Visible = False

        Label_vi17.Visible = False
        TextBox_vi17.Visible = False
        Label_vi18.Visible = False
        TextBox_vi18.Visible = False
        Label_vi19.Visible = False
        TextBox_vi19.Visible = False
        Label_vi20.Visible = False
        TextBox_vi20.Visible = False
        Label_vi21.Visible = False
        TextBox_vi21.Visible = False
        Label_vi22.Visible = False
        TextBox_vi22.Visible = False
        Label_vi23.Visible = False
        TextBox_vi23.Visible = False
        Label_vi24.Visible = False
        TextBox_vi24.Visible = False


        ' flay_v_i 0 and 1 both show one pair, 2 to 6 show that many, and the even values 8 to 24
        ' show that many. Any other value, such as 7 or 9, matches no branch and leaves every pair
        ' hidden.
        If (flay_v_i = 0) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True

        ElseIf (flay_v_i = 1) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True

        ElseIf (flay_v_i = 2) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
        ElseIf (flay_v_i = 3) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
        ElseIf (flay_v_i = 4) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
        ElseIf (flay_v_i = 5) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True

            Label_vi5.Visible = True
            TextBox_vi5.Visible = True

        ElseIf (flay_v_i = 6) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True

            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True

        ElseIf (flay_v_i = 8) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True


            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
        ElseIf (flay_v_i = 10) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True


            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
        ElseIf (flay_v_i = 12) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True


            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True

        ElseIf (flay_v_i = 14) Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True


        ElseIf (flay_v_i = 16) Then

            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True

        ElseIf (flay_v_i = 18) Then

            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True

        ElseIf (flay_v_i = 20) Then

            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True


        ElseIf (flay_v_i = 22) Then

            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_vi21.Visible = True
            TextBox_vi21.Visible = True
            Label_vi22.Visible = True
            TextBox_vi22.Visible = True



        ElseIf (flay_v_i = 24) Then

            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True

            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_vi21.Visible = True
            TextBox_vi21.Visible = True
            Label_vi22.Visible = True
            TextBox_vi22.Visible = True
            Label_vi23.Visible = True
            TextBox_vi23.Visible = True
            Label_vi24.Visible = True
            TextBox_vi24.Visible = True
        End If

        ' Reset running statistics: each max starts at or below the lowest expected reading and
        ' each min at or above the highest, so the first sample replaces both. Currents, voltages,
        ' apparent power and frequency start their max at 0. The signed quantities (per-phase P
        ' and Q, totals and power factor) start it negative.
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

        ' Totals use bounds ten times wider than the per-phase values, since a sum over phases can
        ' exceed one phase's range.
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

        ' Start the send/receive counters and the receive log empty. flay_receive_arer = 0 keeps
        ' replies out of the log until the display button changes it, and saving stays disabled
        ' while there is nothing to save.
        send_data_count = 0  '发送的字节数
        receive_data_count = 0    '接收的字节数
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        Button_save_receive.Enabled = False

        ' When flay_clat_static is set, Button1 is hidden for this session.
        If (flay_clat_static) Then
            Button1.Visible = False
        End If


        ' Fixed window size with the tab control fitted inside it; the value page opens first.
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328

        TextBox_vrange.Focus()
        TabControl1.SelectTab(TabPage_show)

        ' SerialPort settings such as PortName cannot be changed while the port is open, so an
        ' open port is closed before the new parameters are applied.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If    '串口已打开，则先关掉再重新打开
        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit
        ' OpenPort may leave the port closed (for example if the port is busy), so the timer is
        ' enabled from IsOpen afterwards rather than unconditionally.
        OpenPort(SerialPort1)

        Timer1.Enabled = SerialPort1.IsOpen       '打开定时轮询函数
        ' State 0 makes the first tick send the initial 31-register read starting at register 0.
        flay_receive_static = 0 '标识第一次要发送的指令
        flay_receive_arer = 0    '不接收串口数据

        RadioButton_jt.Checked = True
        flay_display_static = 0  '表示是显示还是不显示，1表示显示；0表示不显示；
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    '-------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Any runtime error in the tick, such as writing to a port that has since closed, jumps to
        ' DisplayError and ends the tick silently; the timer keeps running.
        On Error GoTo DisplayError
        ' Six bytes hold address, function code, two register-address bytes and two count bytes;
        ' ReDim later adds two CRC bytes. The array is new each tick, so unused states leave it
        ' all zeros.
        Dim scratch(5) As Byte
        ' With display flag 1, every value box, including 25 to 28 which Load never touches, is
        ' blanked before the next request so stale readings are not shown.
        If flay_display_static = 1 Then
            TextBox_VI1.Text = ""
            TextBox_VI2.Text = ""
            TextBox_VI3.Text = ""
            TextBox_vi4.Text = ""

            TextBox_vi5.Text = ""


            TextBox_Vi6.Text = ""
            TextBox_Vi7.Text = ""
            TextBox_Vi8.Text = ""
            TextBox_vi9.Text = ""
            TextBox_vi10.Text = ""
            TextBox_vi11.Text = ""
            TextBox_vi12.Text = ""

            TextBox_vi13.Text = ""
            TextBox_vi14.Text = ""
            TextBox_vi15.Text = ""
            TextBox_vi16.Text = ""


            TextBox_vi17.Text = ""
            TextBox_vi18.Text = ""
            TextBox_vi19.Text = ""
            TextBox_vi20.Text = ""
            TextBox_vi21.Text = ""
            TextBox_vi22.Text = ""
            TextBox_vi23.Text = ""
            TextBox_vi24.Text = ""

            TextBox_vi25.Text = ""
            TextBox_vi26.Text = ""
            TextBox_vi26.Text = ""
            TextBox_vi27.Text = ""
            TextBox_vi28.Text = ""

            TextBox_vi5.Text = ""
            TextBox_vi10.Text = ""
            TextBox_vi15.Text = ""
            TextBox_vi20.Text = ""

            TextBox_vi25.Text = ""
        End If

        Dim check As Integer

        ' State 0 reads 31 registers (count bytes 0, 31) from register address 0.
        If (flay_receive_static = 0) Then '表示第一次通讯，那就要先获取是几路开入，几路开出，和型号。
            scratch(0) = select_addr_value '串口的地址

            scratch(1) = 3    '寄存器
            scratch(2) = 0 '寄存器地址 0 
            scratch(3) = 0 '寄存器地址 0 
            scratch(4) = 0
            scratch(5) = 31 '寄存器的数值是31
            ' CRC16 is given the array and its upper bound (5), covering the six header bytes.
            check = CRC16(scratch, UBound(scratch))
            ' ReDim Preserve grows the array to eight bytes and keeps the first six. The CRC goes
            ' low byte first: a check of 4660 gives byte 6 = 52 and byte 7 = 18.
            ReDim Preserve scratch(7)
            scratch(6) = check Mod 256
            scratch(7) = check \ 256


            SerialPort1.Write(scratch, 0, 8)

        ElseIf flay_receive_static = 2 Then
            scratch(0) = select_addr_value  '串口的地址
            scratch(1) = 3    '寄存器
            scratch(2) = harm_reg \ 256 '寄存器地址
            scratch(3) = harm_reg Mod 256  '寄存器地址

            scratch(4) = 0
            scratch(5) = 33
            check = CRC16(scratch, UBound(scratch))
            ReDim Preserve scratch(7)
            scratch(6) = check Mod 256
            scratch(7) = check \ 256
            SerialPort1.Write(scratch, 0, 8)

        ElseIf flay_receive_static = 3 Then
            scratch(0) = select_addr_value  '串口的地址
            scratch(1) = 3    '寄存器
            scratch(2) = 0 '寄存器地址
            scratch(3) = 41  '寄存器地址

            scratch(4) = 0
            scratch(5) = 34
            check = CRC16(scratch, UBound(scratch))
            ReDim Preserve scratch(7)
            scratch(6) = check Mod 256
            scratch(7) = check \ 256
            SerialPort1.Write(scratch, 0, 8)
        End If
        ' The error count shows sends minus receives, taken before this send is counted: 10 sent
        ' and 9 received shows 1. It is left unchanged when flay_receive_error reads 88.
        If flay_receive_error <> 88 Then
            TextBox_error_count.Text = send_data_count - receive_data_count
        End If
        send_data_count = send_data_count + 1
        TextBox_send_count.Text = send_data_count
        ' Reset to 55 after every send, so the error check on the next tick shows whether a reply
        ' has arrived since.
        flay_receive_error = 55 '收到数据后赋值为88 ，开始发送为55，
        ' The sent frame is logged only while the third tab (index 2) is selected and logging is
        ' switched on (55). Bytes appear as two-digit hex separated by spaces, for example "01 03
        ' 00 00 00 1F" before the CRC. The time parts are not zero-padded, so 9:05:03 prints as
        ' 9:5:3.
        If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then
            Dim myStr As String = ""
            Dim elem As Byte
            For Each elem In scratch
                myStr &= String.Format("{0:X2} ", elem)
            Next
            RichTextBox_receive.Text &= "发送:第" & send_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & myStr & vbCrLf
        End If
        Exit Sub
DisplayError:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Voltage range accepts digits, backspace (Chr(8)) and a decimal point. Setting Handled to
    ''' True drops any other keystroke before it reaches the box.
    ''' </summary>
    Private Sub TextBox_range_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_vrange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit, backspace and point filter for the current range box.
    ''' </summary>
    Private Sub TextBox_irange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_irange.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The send interval is whole milliseconds, so only digits and backspace are let through, with
    ''' no decimal point.
    ''' </summary>
    Private Sub TextBox_sendtime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_sendtime.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds and writes one function-6 (write single register) frame. The register address is 206
    ''' (bytes 0 and 206) and bytes 4 and 5 hold the value high byte first. The CRC is appended low
    ''' byte first, as in the poll frames.
    ''' </summary>
    Sub send_mima_progarm()
        ' A failure in building or writing the frame jumps to ERROR_SEND rather than raising to
        ' the caller.
        On Error GoTo ERROR_SEND
        Dim scratch(5) As Byte
        Dim check As Integer
        scratch(0) = select_addr_value '串口的地址
        scratch(1) = 6
        scratch(2) = 0 '命令标识符即命令码和命令字
        scratch(3) = 206 '命令标识符即命令码和命令字 
        scratch(4) = 18
        scratch(5) = 52
        check = CRC16(scratch, UBound(scratch))
        ReDim Preserve scratch(7)
        scratch(6) = check Mod 256
        scratch(7) = check \ 256

        SerialPort1.Write(scratch, 0, 8)
        Exit Sub

' Reached only on failure: a failed write shows the error.
ERROR_SEND:
        MsgBox(Err.Description, vbInformation, "提示")
    End Sub


    ''' <summary>
    ''' Checking the box applies the typed interval. Val turns non-numeric text into 0, and only 20
    ''' to 10000 ms is accepted; anything else resets the interval and the box to 200 and shows a
    ''' prompt.
    ''' </summary>
    Private Sub CheckBox_sendtime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sendtime.CheckedChanged
        Dim radio_value As Integer
        If CheckBox_sendtime.Checked = True Then
            radio_value = Val(TextBox_sendtime.Text)
            If radio_value > 19 And radio_value < 10001 Then
                Timer1.Interval = radio_value
            Else
                Timer1.Interval = 200
                TextBox_sendtime.Text = 200
                MsgBox("请输入20到10000mS之间！", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "提示")

            End If
            ' The box stays locked while checked, so the shown value matches the running interval.
            ' Unchecking unlocks it and sets 200 ms, not the baud-derived interval from Load.
            TextBox_sendtime.Enabled = False
        Else
            TextBox_sendtime.Enabled = True
            Timer1.Interval = 200
            TextBox_sendtime.Text = 200
        End If

    End Sub

End Class
