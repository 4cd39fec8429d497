''' <summary>
''' Scans a range of Modbus RTU slave addresses over a serial port, sending one read request per
''' timer tick, and lists each device that answers in the main form's ListView. Port settings come
''' either from the combo boxes (open_comm) or from the saved settings shown in the labels
''' (start_find). They are copied into shared com_* variables and written back to My.Settings when
''' the form closes. Timer1_Tick builds and sends each request. SerialPort_DataReceived runs on the
''' port's thread, checks the reply's CRC, decodes its fields into shared variables and passes the
''' hex dump to ShowRecieveData, which adds the row on the UI thread. find_count is the shared scan
''' cursor: the timer advances it, and Load, open, stop and a rescan reset it to zero.
''' </summary>
Public Class frmcomm


    ''' <summary>
    ''' Offset added to the start address in TextBox1. It is incremented once per request sent and
    ''' reset to 0 whenever a scan is stopped or restarted.
    ''' </summary>
    Public find_count As Integer
    Public list_view_add_value As Byte


    ''' <summary>
    ''' Chooses what ShowRecieveData does with a reply: 1 adds a list row, 2 offers to reprogram the
    ''' device's interface, and 3 offers a rescan. SerialPort_DataReceived sets it to 1 after a
    ''' reply passes its CRC check.
    ''' </summary>
    Private flay_hardware_interface_error As Byte
    ''' <summary>
    ''' Holds the four data bytes sent by the register write in ShowRecieveData; byte 3 is set to 50
    ''' just before sending.
    ''' </summary>
    Dim produce_array(3) As Byte
    Private flay_receive_static As Byte
    Private flay_receive_byte As Integer
    ''' <summary>
    ''' Milliseconds the receive handler waits before reading, so that a whole reply can build up in
    ''' the input buffer. Load and open_comm_Click choose it from the baud rate.
    ''' </summary>
    Private delay_send_time As Integer



    ''' <summary>
    ''' Saves the port settings shown in the labels, plus com_parity_value, so that Load can restore
    ''' them next time. Any error is swallowed, so a failure here is never shown to the user.
    ''' </summary>
    Private Sub frmcomm_close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        On Error GoTo errhand

        Label16.Visible = False
        Timer1.Enabled = False
        find_count = 0
        My.Settings.save_partname = LinkLabel_COM.Text
        My.Settings.save_baud = LinkLabel_bps.Text
        My.Settings.save_databit = Label_databit.Text

        My.Settings.save_stopbit = Label_stopbit.Text
        My.Settings.save_parity = com_parity_value
        If (SerialPort1.IsOpen) Then
            SerialPort1.Close()
        End If
        Exit Sub
errhand:

    End Sub

    Private Sub Button_CLOSE_FROM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CLOSE_FROM.Click
        On Error GoTo errhand

        ' Polling stops before Close; the FormClosed handler then saves the settings and closes
        ' the port.
        Timer1.Enabled = False

        Threading.Thread.Sleep(20)
        Me.Close()
        Exit Sub
errhand:
    End Sub

    Private Sub frmcomm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error GoTo errhand

        ' Sets the default selections for baud rate, data bits, parity and stop bits. These
        ' indexes depend on the items the designer placed in each list.
        ComboBox3.SelectedIndex = 6
        ComboBox4.SelectedIndex = 3
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        flay_receive_byte = 0
        Timer1.Enabled = False
        ' A slower link needs more time to carry a reply. At 4800 baud the timer is 500 ms and the
        ' receive delay 300 ms; at 1200 baud or below they are 700/500; at 9600 and above,
        ' 500/200. In every branch the receive delay stays shorter than the tick interval.
        If com_baud < 9600 Then
            If com_baud > 1200 Then
                Timer1.Interval = 500
                delay_send_time = 300
            Else
                Timer1.Interval = 700
                delay_send_time = 500
            End If
        Else
            Timer1.Interval = 500
            delay_send_time = 200
        End If
        Timer1.Enabled = True
        TabControl1.SelectTab(TabPage1)

        ComboBox2.Items.Clear()
        Dim i As Integer
        ' Fills the port list from the ports present now. When the loop ends, i equals the port
        ' count, so the first entry is selected only if at least one port exists.
        For i = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            ComboBox2.Items.Add(My.Computer.Ports.SerialPortNames(i))
        Next
        If i <> 0 Then
            ComboBox2.SelectedIndex = 0
        End If

        Label16.Visible = False
        ' The timer enabled above is switched off again, so nothing is sent on load until a scan
        ' is started.
        Timer1.Enabled = False
        open_comm.Enabled = True
        find_count = 0

        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If

        Label16.Text = 1
        Me.TextBoxRecieve.Text = ""
        list_view_add_value = 1


        ' Restores the settings saved when the form last closed; the saved parity index picks the
        ' name shown from com_partname_array.
        LinkLabel_COM.Text = My.Settings.save_partname
        LinkLabel_bps.Text = My.Settings.save_baud
        Label_databit.Text = My.Settings.save_databit
        Label_stopbit.Text = My.Settings.save_stopbit
        Label_parity.Text = com_partname_array(Val(My.Settings.save_parity))
        com_parity_value = My.Settings.save_parity

        select_produce_name = ""
        select_addr_value = 0

        ' Preselects the first device already listed on the main form. Columns are read by index,
        ' so these indexes must match the headers that start_find creates.
        If My.Forms.frmmain.ListView1.Items.Count > 0 Then
            My.Forms.frmmain.ListView1.Items.Item(0).Selected = True
            select_produce_name = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(1).Text
            select_addr_value = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(0).Text

            select_v_range = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(3).Text
            select_I_range = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(4).Text
            select_v_channal = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(5).Text
            select_i_channal = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(6).Text
        End If
        flay_receive_static = 0
        ' When the shared auto-find flag is set, scanning starts at once, just as if the button
        ' had been clicked.
        If flay_auto_find_start = True Then
            start_find_Click(start_find, Nothing)
        End If

        Exit Sub
errhand:


    End Sub

    Private Sub start_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_find.Click
        On Error GoTo errhand
        ' Rebuilds the main list from scratch. produce_name is cleared because an empty
        ' produce_name at the end of a scan is what reports that nothing was found.
        My.Forms.frmmain.ListView1.Clear()
        select_produce_name = ""
        select_addr_value = 0
        produce_name = ""
        ' Clear the ListView control.
        My.Forms.frmmain.ListView1.Clear()

        ' Make sure the view is the Details view.
        My.Forms.frmmain.ListView1.View = View.Details
        ' Set the properties of the control.
        My.Forms.frmmain.ListView1.FullRowSelect = True

        ' Add the column headings.
        My.Forms.frmmain.ListView1.Columns.Add("地址", 120)
        ' Load and ShowRecieveData rely on this column order, reading SubItems 0 and 1 as address
        ' and name.
        My.Forms.frmmain.ListView1.Columns.Add("模块名", 200)
        My.Forms.frmmain.ListView1.Columns.Add("版本号", 160)
        My.Forms.frmmain.ListView1.Columns.Add("电压量程", 160)
        My.Forms.frmmain.ListView1.Columns.Add("电流量程", 160)
        My.Forms.frmmain.ListView1.Columns.Add("电压通道", 160)
        My.Forms.frmmain.ListView1.Columns.Add("电流通道", 160)

        ' An open port is closed here and reopened unchanged below. A closed port is first
        ' configured from the labels, which hold the saved or last-opened settings.
        If SerialPort1.IsOpen Then

            SerialPort1.Close()
        Else

            With SerialPort1
                .PortName = LinkLabel_COM.Text
                .BaudRate = LinkLabel_bps.Text
                .Parity = com_parity_value
                .DataBits = Label_databit.Text
                .StopBits = Label_stopbit.Text
            End With


            ' These values are replaced from the port itself right after it opens.
            com_baud = ComboBox3.Text
            com_Parity = Val(SerialPort1.Parity)
            com_databit = ComboBox4.Text
            com_stopbit = ComboBox6.Text
        End If

        ' Open fails if the port is missing or in use; the handler then shows a warning, and the
        ' scan timer is not enabled.
        SerialPort1.Open()
        com_partname = SerialPort1.PortName
        com_baud = SerialPort1.BaudRate
        com_Parity = Val(SerialPort1.Parity)
        com_databit = SerialPort1.DataBits
        com_stopbit = SerialPort1.StopBits


        find_count = 0
        Label16.Visible = True
        Label16.Text = 1
        Timer1.Enabled = True

        Exit Sub
errhand:
        MsgBox("串口不存在或已被占用！" + vbCrLf + ErrorToString(), MsgBoxStyle.OkOnly, "警告")
        Exit Sub
    End Sub

    Private Sub open_comm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles open_comm.Click
        On Error GoTo err_hand
        ' The port is closed first because SerialPort rejects a PortName change while it is open.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
        With SerialPort1
            .PortName = ComboBox2.Text
            .BaudRate = ComboBox3.Text
            ' Parity takes the list index directly, so the list must follow the order of the
            ' Parity enumeration: None, Odd, Even, Mark, Space.
            .Parity = ComboBox5.SelectedIndex
            .DataBits = ComboBox4.Text
            .StopBits = ComboBox6.Text
        End With
        ' The button stays disabled until a combo box changes or the port is closed.
        open_comm.Enabled = False
        com_partname = SerialPort1.PortName
        com_baud = SerialPort1.BaudRate
        com_Parity = Val(SerialPort1.Parity)
        com_databit = SerialPort1.DataBits
        com_stopbit = SerialPort1.StopBits
        LinkLabel_COM.Text = SerialPort1.PortName
        LinkLabel_bps.Text = SerialPort1.BaudRate
        Label_databit.Text = SerialPort1.DataBits
        Label_stopbit.Text = SerialPort1.StopBits

        Label_parity.Text = com_partname_array(Val(SerialPort1.Parity))
        com_parity_value = Val(SerialPort1.Parity)

        SerialPort1.Open()

        TabControl1.SelectTab(TabPage1)
        find_count = 0
        Label16.Visible = False
        Timer1.Enabled = False
        ' Uses the same baud-dependent timing as Load; the timer stays off until start_find
        ' enables it.
        If com_baud < 9600 Then
            If com_baud > 1200 Then
                Timer1.Interval = 500
                delay_send_time = 300
            Else
                Timer1.Interval = 700
                delay_send_time = 500
            End If
        Else
            Timer1.Interval = 500
            delay_send_time = 200
        End If

        Exit Sub
err_hand:
        MsgBox("串口不存在或已被占用！" + vbCrLf + ErrorToString(), MsgBoxStyle.OkOnly, "警告")

    End Sub

    Private Sub close_comm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_comm.Click

        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
        open_comm.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo errhand
        Dim data_out(5) As Byte
        Dim crc_value As Integer

        ' Because TextBox2.Text + 1 is added as a number, the scan covers the start address
        ' through the end address inclusive. With 1 and 3, ticks send to addresses 1, 2 and 3, and
        ' the fourth tick ends the scan.
        If (Val(TextBox1.Text) + find_count) < Val(TextBox2.Text + 1) Then

            data_out(0) = Val(TextBox1.Text) + find_count

            ' Builds a function 3 frame that reads 18 holding registers starting at register 75;
            ' the address and count are each sent as high/low byte pairs.
            data_out(1) = &H3
            data_out(2) = 0
            data_out(3) = 75
            data_out(4) = 0
            data_out(5) = 18

            ' CRC16 receives the array and its upper bound, 5. The result is appended low byte
            ' first, which is the Modbus RTU order.
            crc_value = CRC16(data_out, UBound(data_out))

            ReDim Preserve data_out(7)
            data_out(6) = crc_value Mod 256
            data_out(7) = crc_value \ 256

            Label16.Text = Val(TextBox1.Text) + find_count


            ' find_count is advanced before the write, so a failed write skips that address
            ' instead of retrying it.
            find_count = find_count + 1

            SerialPort1.Write(data_out, 0, 8)
        Else
            Timer1.Enabled = False
            ' In this form, only a reply that passes its CRC check sets produce_name, so an empty
            ' value here means no device answered in the range.
            If produce_name = "" Then
                MsgBox("没有搜索到产品地址，请检查产品", MsgBoxStyle.OkOnly, "警告")
            Else
                Dim ret_value As Integer
                ret_value = MsgBox("搜索完毕，是否关闭搜索", MsgBoxStyle.YesNo, "警告")
                If ret_value = vbYes Then
                    Me.Close()
                End If
            End If
        End If
        Exit Sub
errhand:

    End Sub
    ''' <summary>
    ''' Sends a single-register write (function 6) to the selected address: register 206, with the
    ''' value taken from bytes 4 and 5.
    ''' </summary>
    Public Sub send_mima_progarm()
        On Error GoTo errhand
        Dim data_out(5) As Byte
        Dim crc_value As Integer

        data_out(0) = select_addr_value

        data_out(1) = &H6
        data_out(2) = 0
        data_out(3) = 206
        data_out(4) = 18
        data_out(5) = 52

        crc_value = CRC16(data_out, UBound(data_out))

        ReDim Preserve data_out(7)
        data_out(6) = crc_value Mod 256
        data_out(7) = crc_value \ 256

        SerialPort1.Write(data_out, 0, 8)

        Exit Sub
errhand:
    End Sub

    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)
    Public Delegate Sub voidDelegate(ByVal str1 As String, ByVal str2 As String, ByVal str3 As String, ByVal str4 As String, ByVal str5 As String, ByVal str6 As String, ByVal str7 As String, ByVal str8 As String, ByVal str9 As String, ByVal str10 As String, ByVal str11 As String, ByVal str12 As String, ByVal str13 As String, ByVal str14 As String)
    ''' <summary>
    ''' Created once, so every receive callback reuses the same delegate when it is marshalled to
    ''' the UI thread.
    ''' </summary>
    Private RecieveRefresh As New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)
    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. It reads the device fields from shared variables
    ''' that SerialPort_DataReceived set before queuing the call.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        On Error GoTo errhand
        Dim ret_value As Byte, list_item As ListViewItem
        TextBoxRecieve.Text = TextBoxRecieve.Text + str + vbCrLf
        ' Mode 1 adds one row per reply, with the address first and the seven decoded fields after
        ' it. Row 0 is reselected each time, so the selection variables always describe the first
        ' device found.
        If flay_hardware_interface_error = 1 Then

            list_item = My.Forms.frmmain.ListView1.Items.Add(addr_value)
            list_item.SubItems.AddRange(New String() {produce_name, version_name, v_range, i_range, v_channal, i_channal, vi_range})
            list_item.Tag = produce_name2
            My.Forms.frmmain.ListView1.Items.Item(0).Selected = True

            select_produce_name = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(1).Text
            select_addr_value = My.Forms.frmmain.ListView1.SelectedItems(0).SubItems(0).Text

        ElseIf flay_hardware_interface_error = 2 Then
            ret_value = MsgBox("产品型号有问题，该产品是RS232接口，是否设置为RS232，", MsgBoxStyle.YesNo, "警告")
            If ret_value = vbYes Then
                flay_receive_static = 22

                produce_array(3) = 50
                ' The single-register write goes out first. The 200 ms sleep and DoEvents let it
                ' finish while the window stays responsive before the next frame is sent.
                send_mima_progarm()
                Threading.Thread.Sleep(200)
                Application.DoEvents()
                Dim data_out(10) As Byte
                Dim crc_value As Integer


                data_out(0) = select_addr_value

                ' Builds a function 16 frame: write 2 registers starting at register 0, byte count
                ' 4, data from produce_array, then the CRC low byte first, 13 bytes in all.
                data_out(1) = 16
                data_out(2) = 0
                data_out(3) = 0
                data_out(4) = 0
                data_out(5) = 2
                data_out(6) = 4

                data_out(7) = produce_array(0)
                data_out(8) = produce_array(1)
                data_out(9) = produce_array(2)
                data_out(10) = produce_array(3)
                crc_value = CRC16(data_out, UBound(data_out))

                ReDim Preserve data_out(12)
                data_out(11) = crc_value Mod 256
                data_out(12) = crc_value \ 256

                SerialPort1.Write(data_out, 0, 13)

            End If
        ElseIf flay_hardware_interface_error = 3 Then
            ret_value = MsgBox(" RS232接口修改成功,是否从新搜索产品", MsgBoxStyle.YesNo, "提示")
            If ret_value = vbYes Then
                ' A restart only needs find_count reset and the timer enabled, because the port is
                ' still open.
                find_count = 0

                Label16.Visible = True
                Label16.Text = 1
                Timer1.Enabled = True
            End If

        End If
        Exit Sub
errhand:
        MsgBox("数据接收或显示错误！" + vbCrLf + ErrorToString())
    End Sub
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        On Error GoTo errhand
        Dim RecvBytes As Integer, StrBuf As String = ""
        Dim bytValue As Byte, crc_value, cal_crc As Integer, str1 As Integer
        Dim ReceivedBuf As Byte()
        ' Waits before reading, since this event can fire when only part of the reply has arrived.
        TimeDelay(delay_send_time)
        RecvBytes = SerialPort1.BytesToRead

        ' The expected reply to the 18-register read is at least 41 bytes: address, function and
        ' byte count (3), data (36) and CRC (2). Anything shorter (an exception reply, or a reply
        ' cut off) is read and dropped, so its bytes do not join the next address's reply.
        ReDim ReceivedBuf(RecvBytes - 1)
        SerialPort1.Read(ReceivedBuf, 0, RecvBytes)
        If RecvBytes <= 40 Then
            Exit Sub
        End If


        ' The received CRC sits in the last two bytes, low byte first. It is compared with CRC16
        ' over the buffer through index 38, which for a 41-byte reply is everything before the
        ' CRC.
        crc_value = ReceivedBuf(RecvBytes - 2) + (ReceivedBuf(RecvBytes - 1) * 256)
        cal_crc = CRC16(ReceivedBuf, 38)

        If cal_crc = crc_value Then

            ' Data starts at index 3, and each register is a high/low byte pair. Register 0 gives
            ' vi_range, with values below 999 replaced by 10000: bytes 03 E8 give 1000 and are
            ' kept, while 01 F4 give 500 and become 10000.
            str1 = ReceivedBuf(3) * &H100 + ReceivedBuf(4)
            If str1 < 999 Then
                vi_range = 10000
            Else
                vi_range = str1
            End If
            v_channal = ReceivedBuf(5) * &H100 + ReceivedBuf(6)
            i_channal = ReceivedBuf(7) * &H100 + ReceivedBuf(8)
            ' Registers 3 to 7 (indexes 9 to 18) are not decoded.
            v_range = ReceivedBuf(19) * &H100 + ReceivedBuf(20)
            i_range = ReceivedBuf(21) * &H100 + ReceivedBuf(22)
            ' Registers 10 to 13 are read as ASCII: four name characters, two suffix characters
            ' kept in produce_name2, and two version digits. Version bytes '1' and '2' give V1.2.
            produce_name = Chr(ReceivedBuf(23)) + Chr(ReceivedBuf(24)) + Chr(ReceivedBuf(25)) + Chr(ReceivedBuf(26))
            produce_name2 = Chr(ReceivedBuf(27)) + Chr(ReceivedBuf(28))
            ' A name starting with YX has the two suffix characters appended, making six
            ' characters.
            If Chr(ReceivedBuf(23)) = "Y" And Chr(ReceivedBuf(24)) = "X" Then
                produce_name = Chr(ReceivedBuf(23)) + Chr(ReceivedBuf(24)) + Chr(ReceivedBuf(25)) + Chr(ReceivedBuf(26)) + produce_name2
            End If
            version_name = "V" + Chr(ReceivedBuf(29)) + "." + Chr(ReceivedBuf(30))
            addr_value = ReceivedBuf(0)

            ' Builds the hex dump for the text box as two-digit values, each followed by a space.
            For Each bytValue In ReceivedBuf '(For Each Byte in Byte Array)
                ' bytValue : Temp Storage Variable
                ' StrBuf : It is used to assemble the Hex string to be shown in the Received Text Box

                StrBuf &= String.Format("{0:X2} ", bytValue)
            Next

            flay_hardware_interface_error = 1

            flay_receive_byte = 0
            ' Controls may only be touched on the UI thread. BeginInvoke queues the call there and
            ' returns at once: a Close of the port on the UI thread waits for this handler, so
            ' waiting here for the UI thread would hang both.
            Me.TextBoxRecieve.BeginInvoke(RecieveRefresh, StrBuf)

        End If

        Exit Sub
errhand:

    End Sub

    Private Sub TextBoxRecieve_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.TextBoxRecieve.Text = ""
    End Sub
    ''' <summary>
    ''' Stops the scan. The port stays open, so a reply already in transit is still received and
    ''' listed.
    ''' </summary>
    Private Sub stop_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stop_find.Click
        On Error GoTo errhand
        Timer1.Enabled = False
        Label16.Visible = False
        find_count = 0
        Exit Sub
errhand:
        Exit Sub
    End Sub


    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Opens the settings tab, where the port and baud rate are chosen.
    ''' </summary>
    Private Sub LinkLabel_COM_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_COM.LinkClicked
        TabControl1.SelectTab(TabPage2)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub LinkLabel_bps_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_bps.LinkClicked
        TabControl1.SelectTab(TabPage2)
    End Sub

    ''' <summary>
    ''' Any change to a port setting re-enables the open button so the new value can be applied.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        open_comm.Enabled = True
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        open_comm.Enabled = True
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        open_comm.Enabled = True
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        open_comm.Enabled = True
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        open_comm.Enabled = True
    End Sub

    Private Sub TextBoxRecieve_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBoxRecieve_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRecieve.TextChanged
        ' Moves the caret to the end after each change so the newest received line stays in view.
        Me.TextBoxRecieve.SelectionStart = Me.TextBoxRecieve.Text.Length
        Me.TextBoxRecieve.ScrollToCaret()
    End Sub

    Private Sub TextBoxRecieve_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRecieve.DoubleClick
        Me.TextBoxRecieve.Text = ""
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closing runs the FormClosed handler, which saves the settings and closes the port.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
