''' <summary>
''' Reconfigures one meter over a serial link using Modbus-RTU-style frames: address, function code,
''' register start and count, data, then a CRC16 appended low byte first. The button handlers and
''' the tab-selection handler reopen SerialPort1 from the shared com_* settings, build a frame for
''' select_addr_value, and arm Timer1 as a reply timeout. SerialPort_DataReceived sorts each reply
''' by its byte count and checks its CRC. It then passes a hex dump to ShowRecieveData on the UI
''' thread, which shows a success prompt or loads read values into the combo boxes.
''' flay_receive_display and flay_set_time are set before a request and decide how its reply is
''' handled.
''' </summary>
Public Class set_produce
    ''' <summary>
    ''' Parity code written into the address/baud frame. Values 0, 1 and 2 follow the parity box
    ''' index, and 3 is used when two stop bits are chosen with no parity. The parity and stop-bit
    ''' box handlers keep it up to date.
    ''' </summary>
    Private write_parity_value As Byte
    ''' <summary>
    ''' Decides how the next reply is shown. 0 shows the success prompt, 1 shows the acknowledgement
    ''' of the frame from send_mima_progarm without a prompt, and 2 marks an 11-byte read reply.
    ''' ShowRecieveData sets it back to 0 after every reply.
    ''' </summary>
    Private flay_receive_display As Byte
    ''' <summary>
    ''' Sent as the last data byte of a mode-0 time write. ComboBox_f sets it, and each 11-byte read
    ''' reply overwrites it.
    ''' </summary>
    Private f_auto As Byte
    ''' <summary>
    ''' This field and the next two hold registers 1 to 3 of the 11-byte read reply, decoded high
    ''' byte first. ShowRecieveData turns them into combo box indexes.
    ''' </summary>
    Private response_time As Integer
    Private sample_rms_num As Integer
    Private f_sample As Integer
    ''' <summary>
    ''' Four ASCII bytes of the model code sent by Button_protuce_Click: a type letter, a quantity
    ''' letter, then two digits. Load fills it from select_produce_name, and the button refills it
    ''' from the radio buttons.
    ''' </summary>
    Private produce_array(3) As Byte
    ''' <summary>
    ''' SerialPort1 raises DataReceived off the UI thread, so the receive handler reaches the form's
    ''' controls only by passing this delegate to Invoke.
    ''' </summary>
    Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String) '声明委托
    Private RecieveRefresh As New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod) '实现委托
    Public Sub RecieveRefreshMethod(ByVal str As String)    '刷新接收数据但是显示
        Me.ShowRecieveData(str)
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. It shows the hex dump, acts on flay_receive_display, and then selects
    ''' the decoded values in the combo boxes according to flay_set_time. The combo update runs for
    ''' every reply, including write acknowledgements, so it re-selects whatever the last read reply
    ''' left in the fields.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)   '接收显示来自串口的数据
        Dim  i As Byte
        On Error GoTo L0
        TextBoxRecieve.Text = str
        ' With flag 0, answering Yes clears the main window's ListView1 and closes this form;
        ' set_produce_FormClosed then closes the port. Flag 2, a read reply, falls through to the
        ' combo update with no prompt.
        if flay_receive_display=0 then
            i=MsgBox("产品修改参数成功！,是否关闭设置", vbYesNo, "提示")
            if i=vbYes then
                 frmmain.ListView1.Clear()
                 Close()
             end if
        elseif flay_receive_display=2 Then
            
         end if
         ' Each mode has its own highest valid index for the time box, and a value above it is
         ' reset to 0 rather than capped. For example, in mode 2 a device value of 3 selects index
         ' 0, while 2 selects index 2. Mode 0 has no branch here, so nothing is selected in that
         ' mode.
         if flay_set_time=1  Then
             if response_time>3 THEN
                 response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
        elseIf flay_set_time=2 Then
            if response_time>2 THEN
                response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
        elseIf flay_set_time=3 Then
             if response_time>4 THEN
                 response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
        elseIf flay_set_time=4 Then
            if response_time>3 THEN
                response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
        elseIf flay_set_time=5 Then
            if response_time>4 THEN
                response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
        elseIf flay_set_time=6 Then
            if response_time>4 THEN
                response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
           ' Register 2 is stored as a count starting at 1, so it is held to 1..20 and shifted
           ' down by one for the box: 0 becomes index 0 and 25 becomes index 19. f_sample is
           ' instead capped at 4.
           if sample_rms_num=0 then
                sample_rms_num=1
            else if sample_rms_num>20 then
                sample_rms_num=20
            end if
             ComboBox_f.SelectedIndex=sample_rms_num-1
             if f_sample>4 then
                 f_sample=4
             end if
            ComboBox_sample.selectedIndex=f_sample
        elseIf flay_set_time=7 Then
            if response_time>1 THEN
                response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
        elseIf flay_set_time=10 Then
            if response_time>1 THEN
                response_time=0
            END IF
            ComboBox_settime.SelectedIndex=response_time
          end if
        ' Resetting the flag here means the next acknowledgement shows the success prompt, unless
        ' a caller sets the flag again before sending.
        flay_receive_display=0
        Exit Sub
L0:
        ' Any runtime error in the display path ends here with the error text in a message box,
        ' and the flag reset above is skipped.
        MsgBox("数据接收或显示错误！" & vbCrLf & ErrorToString())
    End Sub
    ''' <summary>
    ''' Waits 40 ms so that a whole reply is likely buffered, then handles it according to
    ''' BytesToRead. 11 bytes is the reply to the read sent when tab 1 is selected, and 8 bytes is a
    ''' write acknowledgement. 13 bytes is a frame whose bytes 5..12 hold an 8-byte acknowledgement.
    ''' Any other count reads nothing, so those bytes stay in the port buffer and add to the next
    ''' count.
    ''' </summary>
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        On Error GoTo L0
        Dim n As Byte, i As Integer
        Dim CRC1 As Integer
        Dim CRC2 As Integer
        Dim istr As String
        System.Threading.Thread.Sleep(40)
        Application.DoEvents()
        i = SerialPort1.BytesToRead                '读取接收到的数据数量
        if  i=11 then
            dim com_data(0 To i - 1) As Byte    '接收缓冲区
            dim  srt As String = "" '定义srt为空
            SerialPort1.Read(com_data, 0, i)
            ' Reply layout: address, function, byte count, six data bytes at indices 3..8, then
            ' the CRC at 9..10, low byte first. CRC16 is given 8, the last index covered, in line
            ' with the send paths, which pass UBound of the frame before it is extended.
            CRC1=com_data(9)+com_data(10)*256
            CRC2 = CRC16(com_data, 8)             '对前9个数据CRC校验
              
            If CRC2 = CRC1 Then
                ' Registers arrive high byte first: bytes 3 and 4 holding 0x00 and 0x02 give
                ' response_time 2.
                response_time=com_data(4)+com_data(3)*256
                f_auto=com_data(6)+com_data(5)*256
                ' sample_rms_num takes the same register value as f_auto and is later shown in
                ' ComboBox_f.
                sample_rms_num=f_auto
                f_sample=com_data(8)+com_data(7)*256
              
                ' Set just before the Invoke, so ShowRecieveData shows the read without the
                ' success prompt.
                flay_receive_display=2
                 Dim [cByte] As Byte
                For Each [cByte] In com_data    '一个字节一个字节的数据处理
                    srt += String.Format("{0:X2} ", [cByte])  '以十六进制显示
                Next 
                ' Invoke waits until the UI thread has run ShowRecieveData with the dump.
                TextBoxRecieve.Invoke(RecieveRefresh, New Object() {srt})
            End If
        elseIf i=8 Then
               dim com_data(0 To i - 1) As Byte    '接收缓冲区
            dim  srt As String = "" '定义srt为空
                ' Any 8-byte reply stops the timeout before its CRC is checked. A corrupted
                ' acknowledgement therefore shows the failure box from this handler instead of
                ' from Timer1_Tick.
                Timer1.Enabled=false
                ' The flag is kept: 0 makes ShowRecieveData show the success prompt, and 1 (the
                ' reply to a model write's password frame) is shown without it.
            SerialPort1.Read(com_data, 0, i)
            ' Acknowledgement layout: six bytes covered by the CRC at indices 0..5, then the CRC
            ' at 6..7, low byte first.
            CRC1=com_data(6)+com_data(7)*256
            CRC2 = CRC16(com_data, 5)             '对前6个数据CRC校验
            If CRC2 = CRC1 Then
                Dim [cByte] As Byte
                For Each [cByte] In com_data    '一个字节一个字节的数据处理
                    srt += String.Format("{0:X2} ", [cByte])  '以十六进制显示
                Next 
                TextBoxRecieve.Invoke(RecieveRefresh, New Object() {srt})
             Else
                MsgBox("产品修改参数失败！",vbOKOnly,"提示")
                Exit Sub
             End if
         End if
        ' This is a separate If, but the counts are exclusive, so at most one of the three paths
        ' runs per event.
        If i = 13 Then '接收到13个数据
            dim com_data(0 To 7) As Byte    '接收缓冲区
            dim com_data1(0 To i - 1) As Byte    '接收缓冲区
            dim  srt As String = "" '定义srt为空
            ' The timer stops as soon as 13 bytes arrive, even if the zero-byte test below fails
            ' and nothing is shown.
            Timer1.Enabled = False
            SerialPort1.Read(com_data1, 0, i)
           ' Only when bytes 0, 2 and 4 are zero are bytes 5..12 copied into an 8-byte frame and
           ' checked like a plain acknowledgement. Otherwise the reply is dropped without a
           ' message.
           If com_data1(0) = 0 And com_data1(2) = 0 And com_data1(4) = 0 Then
                       
                For n = 0 To 7
                    com_data(n) = com_data1(n + 5)
                Next
              
                CRC1 = (com_data(6)) + (com_data(7)) * &H100
                CRC2 = CRC16(com_data, 5)             '对前6个数据CRC校验
                If CRC2 = CRC1 Then
                      
                    Dim [cByte] As Byte
                    For Each [cByte] In com_data    '一个字节一个字节的数据处理
                        srt += String.Format("{0:X2} ", [cByte])  '以十六进制显示
                       
                    Next 
                    TextBoxRecieve.Invoke(RecieveRefresh, New Object() {srt})
                Else
                    MsgBox("产品修改参数失败！", vbOKOnly, "提示")
                 End If
             End If
          End If
             
				Exit Sub
' Errors anywhere in the receive handler land here and are dropped, so a failed Read or Invoke
' shows no message.
L0:
    End Sub

    ''' <summary>
    ''' Releases the port when the form closes; any error while closing is ignored.
    ''' </summary>
    Private Sub set_produce_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo L0
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
        Exit Sub
L0:
    End Sub
    
    ''' <summary>
    ''' Sets up the form from the shared selection. It picks the time mode and labels, fills the
    ''' model radio buttons and produce_array from select_produce_name, then fills the address,
    ''' baud, parity and stop-bit boxes from the com_* settings.
    ''' </summary>
    Private Sub set_produce_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim a As Integer
        Dim all_num As Integer
        ' Only AG4C at V2.0 gets mode 10, where the time tab is relabeled as a wiring mode and
        ' shows no unit. Every other product gets mode 0.
        select Case select_produce_name	
        case "AG4C"
            if  version_name="V2.0"  then
                flay_set_time=10
            else
                flay_set_time=0
            end if
        case else
                flay_set_time=0
        end select
         
        if flay_set_time=10 then
            TabPage_timers_set.text="接线方式"
            Label_settime.text = "接线方式："
             Label_ms.Text=""
        else
        Label_settime.text = "响应时间："
        Label_ms.Text="mS"
        end if
          ' These defaults stay in effect when characters of select_produce_name match none of the
          ' branches below.
          produce_array(0)=ASC("I")
          produce_array(1)=ASC("3")
           produce_array(2)=ASC("3")
          produce_array(3)=ASC("1")
         TabControl1.SelectTab(set_addr_baud)
         ' With no product name or address 0, answering Yes closes the form, closes the port and
         ' shows frmcomm modally. Answering No leaves the form open with all setting controls
         ' disabled.
         if select_produce_name="" Or select_addr_value=0 then
            a=MsgBox("您还没有选中产品，是否关闭产品设置！", vbYesNo, "提示")
            if  a=vbYes  then
                Close()
                if SerialPort1.IsOpen then
                SerialPort1.Close()
                end if
                 frmcomm.ShowDialog()
            ELSE
                ComboBox_addr.Enabled=False
                ComboBox_baud.Enabled=False
                ComboBox_Parity.Enabled=False
                ComboBox_stopbit.Enabled=False
                Button_addr_baud.Enabled=False
                Button_timer.Enabled=false
                GroupBox_sign.Enabled=False
                GroupBox_channal.Enabled=false
                GroupBox_produce.Enabled=false
                Button_protuce.Enabled=False
                ComboBox_f.Enabled=false
            end if
    else
        if select_produce_name<>"" Then
            ComboBox_addr.Enabled=true
                ComboBox_baud.Enabled=true
                ComboBox_Parity.Enabled=true
                ComboBox_stopbit.Enabled=true
                Button_addr_baud.Enabled=true
                Button_timer.Enabled=true
                GroupBox_sign.Enabled=True
                GroupBox_channal.Enabled=true
                GroupBox_produce.Enabled=true
            Button_protuce.Enabled=true
            ComboBox_f.Enabled=true
            dim B as Integer
            ' Character 1 picks the type radio button and byte 0, and character 2 picks the
            ' quantity radio button and byte 1.
            If Mid(select_produce_name, 1, 1) = "J" Then
                RadioButton_AC.Checked = True
                produce_array(0)=ASC("J")
            ElseIf Mid(select_produce_name, 1, 1) = "Z" Then
                RadioButton_DC.Checked = True
                produce_array(0)=ASC("Z")
             ElseIf Mid(select_produce_name, 1, 1) = "H" Then
                RadioButton_ADC.Checked = True
                 produce_array(0)=ASC("H")
            End If
            If Mid(select_produce_name, 2, 1) = "I" Then
                RadioButton_I.Checked = True
                produce_array(1)=ASC("I")
            ElseIf Mid(select_produce_name, 2, 1) = "U" Then
                RadioButton_U.Checked = True
                 produce_array(1)=ASC("U")
               ElseIf Mid(select_produce_name, 2, 1) = "P" Then
                RadioButton_P.Checked = True
                produce_array(1)=ASC("P")
            ElseIf Mid(select_produce_name, 2, 1) = "H" Then
                RadioButton_H.Checked = True
                produce_array(1)=ASC("H")
            End If
            ' Characters 3 and 4 are read as tens and units, so "JU12" gives B = 10 + 2 = 12,
            ' which checks RadioButton_12 and sets bytes 2 and 3 to "1" and "2". A third character
            ' outside 0..4 adds no tens. A B value outside 1..24 checks no radio button and keeps
            ' the default bytes.
            If Mid(select_produce_name, 3, 1) = "0" Then
                B = 0
            Else If Mid(select_produce_name, 3, 1) = "1" Then
                B = 10
            Else If Mid(select_produce_name, 3, 1) = "2" Then
                B = 20
            Else If Mid(select_produce_name, 3, 1) = "3" Then
                B = 30
            Else If Mid(select_produce_name, 3, 1) = "4" Then
                B = 40
            End If
            If Mid(select_produce_name, 4, 1) = "0" Then
                B = B + 0
            Else If Mid(select_produce_name, 4, 1) = "1" Then
                B = B + 1
            Else If Mid(select_produce_name, 4, 1) = "2" Then
                B = B + 2
            Else If Mid(select_produce_name, 4, 1) = "3" Then
                B = B + 3
            Else If Mid(select_produce_name, 4, 1) = "4" Then
                B = B + 4
            Else If Mid(select_produce_name, 4, 1) = "5" Then
                B = B + 5
            Else If Mid(select_produce_name, 4, 1) = "6" Then
                B = B + 6
            Else If Mid(select_produce_name, 4, 1) = "7" Then
                B = B + 7
            Else If Mid(select_produce_name, 4, 1) = "8" Then
                B = B + 8
            else if Mid(select_produce_name, 4, 1) = "9" Then
                B = B + 9
            End If
            If B = 1 Then
                RadioButton_1.Checked = True
                produce_array(2)=asc("0")
                produce_array(3)=Asc("1")
            ElseIf B = 2 Then
                RadioButton_2.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("2")
            ElseIf B = 3 Then
                RadioButton_3.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("3")
            ElseIf B = 4 Then
                RadioButton_4.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("4")
            ElseIf B = 5 Then
                RadioButton_5.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("5")
            ElseIf B = 6 Then
                RadioButton_6.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("6")
            ElseIf B = 7 Then
                RadioButton_7.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("7")
            ElseIf B = 8 Then
                RadioButton_8.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("8")
            ElseIf B = 9 Then
                RadioButton_9.Checked = True
                  produce_array(2)=asc("0")
                produce_array(3)=Asc("9")
            ElseIf B = 10 Then
                RadioButton_10.Checked = True
                 produce_array(2)=asc("1")
                produce_array(3)=Asc("0")
            ElseIf B = 11 Then
                RadioButton_11.Checked = True
                 produce_array(2)=asc("1")
                produce_array(3)=Asc("1")
            ElseIf B = 12 Then
                RadioButton_12.Checked = True
                 produce_array(2)=asc("1")
                produce_array(3)=Asc("2")
            ElseIf B = 13 Then
                RadioButton_13.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("3")
            ElseIf B = 14 Then
                RadioButton_14.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("4")
            ElseIf B = 15 Then
                RadioButton_15.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("5")
            ElseIf B = 16 Then
                RadioButton_16.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("6")
            ElseIf B = 17 Then
                RadioButton_17.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("7")
            ElseIf B = 18 Then
                RadioButton_18.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("8")
            ElseIf B = 19 Then
                RadioButton_19.Checked = True
                produce_array(2)=asc("1")
                produce_array(3)=Asc("9")
            ElseIf B = 20 Then
                RadioButton_20.Checked = True
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("0")
            ElseIf B = 21 Then
                RadioButton_21.Checked = True
                produce_array(2)=asc("2")
                produce_array(3)=Asc("1")
            ElseIf B = 22 Then
                RadioButton_22.Checked = True
                produce_array(2)=asc("2")
                produce_array(3)=Asc("2")
            ElseIf B = 23 Then
                RadioButton_23.Checked = True
                produce_array(2)=asc("2")
                produce_array(3)=Asc("3")
            ElseIf B = 24 Then
                RadioButton_24.Checked = True
                produce_array(2)=asc("2")
                produce_array(3)=Asc("4")
            End If
       
        End if
       End if
         ' The address box lists 1..247, so its index is the address minus one. A stored address
         ' outside that range falls back to index 0, which is address 1.
         ComboBox_addr.BeginUpdate()
        For a = 1 To 247
            ComboBox_addr.Items.Add(a)
        Next
         ComboBox_addr.EndUpdate()
        If select_addr_value > 0 And select_addr_value <= 247 Then
            ComboBox_addr.SelectedIndex = select_addr_value - 1
        Else
            ComboBox_addr.SelectedIndex = 0
        End If
        ' Baud rates 2400..115200 map onto indexes 4..10, and any other rate shows index 6 (9600).
        ' Button_addr_baud_Click sends this index, not the rate itself.
        If com_baud = 2400 Then
            ComboBox_baud.SelectedIndex = 4
        ElseIf com_baud = 4800 Then
            ComboBox_baud.SelectedIndex = 5
        ElseIf com_baud = 9600 Then
            ComboBox_baud.SelectedIndex = 6
        ElseIf com_baud = 19200 Then
            ComboBox_baud.SelectedIndex = 7
        ElseIf com_baud = 38400 Then
            ComboBox_baud.SelectedIndex = 8
        ElseIf com_baud = 57600 Then
            ComboBox_baud.SelectedIndex = 9
        ElseIf com_baud = 115200 Then
            ComboBox_baud.SelectedIndex = 10
        Else
            ComboBox_baud.SelectedIndex = 6
        End If

        ' Parity 0..2 maps straight to the box index, and stop bits 1 or 2 map to index 0 or 1.
        ' Any other value selects index 0.
        If com_Parity = 0 Or com_Parity = 1 Or com_Parity = 2 Then
            ComboBox_Parity.SelectedIndex = com_Parity
        Else
            ComboBox_Parity.SelectedIndex = 0
        End If
        If com_stopbit = 1 Or com_stopbit = 2 Then
            ComboBox_stopbit.SelectedIndex = com_stopbit - 1
        Else
            ComboBox_stopbit.SelectedIndex = 0
        End If
        ComboBox_f.SelectedIndex = 0
        flay_receive_display = 0
        f_auto=0
        ' Compact form size. TabControl1_Selected switches to 525 for tab 2 and back to this size
        ' for the other tabs.
        TabControl1.Height = 245
        Me.Height = 269

        ' A True flay_clat_static keeps the model button disabled even when the branch above
        ' enabled it.
        If flay_clat_static = True Then
            Button_protuce.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reopens the port with the current com_* settings and sends the frame to select_addr_value.
    ''' Using function 0x10, it writes three registers from 0x0050: the new address from
    ''' ComboBox_addr, the baud box index, and write_parity_value. If no 8-byte acknowledgement
    ''' stops Timer1 first, Timer1_Tick reports failure.
    ''' </summary>
    Private Sub Button_addr_baud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_addr_baud.Click
        Dim flay As Integer
       On Error GoTo L0
        flay =  MsgBox("您确定要修改上面参数吗！", vbYesNo, "提示")
        If flay = vbYes Then
        
            Dim str_send_parity(12) As Byte

            if SerialPort1.IsOpen then
                SerialPort1.Close()
            End If
            SerialPort1.PortName = com_partname
            SerialPort1.BaudRate = Cint(com_baud)
            SerialPort1.Parity = Cint(com_Parity)
            SerialPort1.DataBits = Cint(com_databit)
            SerialPort1.StopBits = Cint(com_stopbit)
              SerialPort1.Open()
            Dim iparity_stopbit As Integer
            ' Sent as two bytes, high first. For example, 9600 at index 6 fills bytes 9 and 10
            ' with 0 and 6.
            iparity_stopbit = ComboBox_baud.SelectedIndex
            Dim cParity As Integer
            str_send_parity(0) = select_addr_value
            str_send_parity(1) = &H10
            str_send_parity(2) = &H0
            str_send_parity(3) = &H50
            str_send_parity(4) = 0
            str_send_parity(5) = 3
            str_send_parity(6) = 6
            str_send_parity(7) = 0
            str_send_parity(8) = Val(ComboBox_addr.Text)
            str_send_parity(9)=Cbyte(iparity_stopbit \ 256)
            str_send_parity(10)=Cbyte(iparity_stopbit Mod 256)
            str_send_parity(11) = 0
            str_send_parity(12) = write_parity_value
            
            ' UBound is 12, so the CRC covers indices 0..12. The array then grows by two for the
            ' CRC, low byte first, giving the 15 bytes written below.
            cParity = CRC16(str_send_parity, UBound(str_send_parity))  '得到CRC校验值
            ReDim Preserve str_send_parity(14)
            str_send_parity(13) = cParity Mod 256
            str_send_parity(14) = cParity \ 256
           
         
            SerialPort1.Write(str_send_parity, 0, 15)       '发送报文
            Timer1.Enabled = True
            
        End If
			Exit Sub
L0:
    End Sub

  
    ''' <summary>
    ''' Selecting tab 2 enlarges the form to 525, and any other tab restores the compact size. Tab 1
    ''' also reopens the port and sends a function 3 read of three registers from 0x0006. The reply
    ''' is 3 header bytes + 3 × 2 data bytes + 2 CRC bytes = 11, which the 11-byte path of
    ''' SerialPort_DataReceived decodes. No timeout is armed for this read, and nothing is sent when
    ''' com_partname is empty.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        Dim iCRC_number As Integer
        Dim str_send_read_time(5) As Byte
				dim flay As Integer
        On Error GoTo L0
        if Not TabControl1.SelectedIndex = 2 Then
            TabControl1.Height = 245
            Me.Height = 269
            If TabControl1.SelectedIndex = 1 Then
                If SerialPort1.IsOpen then
                    SerialPort1.Close()
                End If
                If  com_partname <> ""  Then
                    SerialPort1.PortName = com_partname
                    SerialPort1.BaudRate = Cint(com_baud)
                    SerialPort1.Parity = Cint(com_Parity)
                    SerialPort1.DataBits = Cint(com_databit)
                    SerialPort1.StopBits = Cint(com_stopbit)
                    SerialPort1.Open()
                    str_send_read_time(0) = select_addr_value
                    str_send_read_time(1) = &H3
                    str_send_read_time(2) = &H0
                    str_send_read_time(3) = &H6
                    str_send_read_time(4) = 0
                    str_send_read_time(5) = 3
                    iCRC_number = CRC16(str_send_read_time, UBound(str_send_read_time)) 'CRC效验码产生
                    ReDim Preserve str_send_read_time(7)
                    str_send_read_time(6) = iCRC_number Mod 256
		    str_send_read_time(7) = iCRC_number \ 256
		    SerialPort1.Write(str_send_read_time, 0, 8) '发送报文  
                End IF
            End if
        Else
            TabControl1.Height = 525
            Me.Height = 525
        end if
        Exit Sub
L0:
    End Sub

    ''' <summary>
    ''' Two stop bits force parity back to index 0 and code 3; otherwise the code equals the parity
    ''' index. Setting SelectedIndex here raises this handler again, and the repeat stops once the
    ''' index no longer changes.
    ''' </summary>
    Private Sub ComboBox_Parity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Parity.SelectedIndexChanged

        If Val(ComboBox_stopbit.Text) = 2 Then
            ComboBox_Parity.SelectedIndex = 0
            write_parity_value = 3
        ElseIf ComboBox_Parity.SelectedIndex = 0 Then
            write_parity_value = 0
        ElseIf ComboBox_Parity.SelectedIndex = 1 Then
            write_parity_value = 1
        ElseIf ComboBox_Parity.SelectedIndex = 2 Then
            write_parity_value = 2
        End If
    End Sub

    ''' <summary>
    ''' Any parity other than index 0 forces the stop-bit box back to index 0. With no parity, index
    ''' 1 (two stop bits) gives code 3 and index 0 gives code 0. Together with the parity handler,
    ''' this keeps parity and two stop bits from being selected at once.
    ''' </summary>
    Private Sub ComboBox_stopbit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_stopbit.SelectedIndexChanged
        If Not (ComboBox_Parity.SelectedIndex = 0) Then
            ComboBox_stopbit.SelectedIndex = 0
        Else
            If (ComboBox_stopbit.SelectedIndex = 1) Then
                write_parity_value = 3
            Else
                write_parity_value = 0
            End If
        End If

    End Sub

    Private Sub set_addr_baud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set_addr_baud.Click
        
    End Sub
    
    ''' <summary>
    ''' Timer1 is the one-shot reply timeout that the write paths arm. If it ticks before an
    ''' acknowledgement disables it, it turns itself off and reports failure.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        MsgBox("产品修改参数失败！,请重新设置", vbOKOnly, "提示")
    End Sub
    
    ''' <summary>
    ''' Writes the time (or wiring-mode) setting with function 0x10 from register 0x0006; the frame
    ''' depends on flay_set_time. Mode 0 writes two registers, modes 1 to 5, 7 and 10 write one
    ''' register holding the ComboBox_settime index, and mode 6 writes three. The port is closed
    ''' first and reopened only inside a mode branch, so a mode with no branch sends nothing and
    ''' leaves the port closed.
    ''' </summary>
    Private Sub Button_timer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_timer.Click
        Dim str_send_timer(8) As Byte
        dim strtime As String
        dim S As Integer
        dim timer As Integer
        dim respon_time_value As integer
        dim f_sample_value As Integer
        dim f_autoscale_value As Integer
        Dim icrTypforum As Integer
			
        On Error GoTo L0
       
        if Not flay_set_time=10 Then
            S = MsgBox("您确定要修改产品响应时间吗！", vbYesNo, "提示")     
        Else
             S = MsgBox("您确定要修改产品接线模式吗！", vbYesNo, "提示")  
        End if
        If flay_set_time=1 then
            Label3.text = ""
        End If
        If S = vbYes Then
            if SerialPort1.IsOpen then
                SerialPort1.Close()
            End If
            if flay_set_time=0   then
                Dim str_send_timer1(10) As Byte
                ' In mode 0, only values 20 through 500 produce a frame; any other value shows the
                ' range message instead.
                If respon_time_value > 19 And respon_time_value < 501 Then
                    SerialPort1.PortName = com_partname
                    SerialPort1.BaudRate = Cint(com_baud)
                    SerialPort1.Parity = Cint(com_Parity)
                    SerialPort1.DataBits = Cint(com_databit)
                    SerialPort1.StopBits = Cint(com_stopbit)
                    SerialPort1.Open()
                    str_send_timer1(0) = select_addr_value
                    str_send_timer1(1) = &H10
                    str_send_timer1(2) = &H0
                    str_send_timer1(3) = &H6             '产品的修改命令
                    str_send_timer1(4) = 0
                    str_send_timer1(5) = 2
                    str_send_timer1(6) = 4
                    ' 13-byte frame: 7 header bytes, the value and then 0 and f_auto as two
                    ' high-first registers, and a CRC over indices 0..10 placed at 11 and 12.
                    str_send_timer1(7) = respon_time_value \ 256
                    str_send_timer1(8) = respon_time_value Mod 256
                    str_send_timer1(9) = 0
                    str_send_timer1(10)=f_auto
                    icrTypforum = CRC16(str_send_timer1, UBound(str_send_timer1))  'CRC效验码产生
                    ReDim Preserve str_send_timer1(12)  '设定数组大小
                    str_send_timer1(11) = icrTypforum Mod 256
                    str_send_timer1(12) = icrTypforum \ 256
                    Timer1.Enabled = True
                    SerialPort1.Write(str_send_timer1, 0, 13) '发送报文
                Else
                    MsgBox("响应时间不在20~500mS之间！", vbOKOnly, "提示")
                End If
            ElseIf flay_set_time = 1 Then
                Dim str_send_timer1(8) As Byte
                Label3.Text = ""
                ' The combo index itself is the register value. For example, index 3 fills bytes 7
                ' and 8 with 0 and 3, and the CRC over 0..8 makes an 11-byte frame.
                timer = ComboBox_settime.SelectedIndex
                SerialPort1.PortName = com_partname
                SerialPort1.BaudRate = Cint(com_baud)
                SerialPort1.Parity = Cint(com_Parity)
                SerialPort1.DataBits = Cint(com_databit)
                SerialPort1.StopBits = Cint(com_stopbit)
                SerialPort1.Open()
                str_send_timer1(0) = select_addr_value
                str_send_timer1(1) = &H10
                str_send_timer1(2) = &H0
                str_send_timer1(3) = &H6             '产品的修改命令
                str_send_timer1(4) = 0
                str_send_timer1(5) = 1
                str_send_timer1(6) = 2
                str_send_timer1(7) = timer \ 256
                str_send_timer1(8) = timer Mod 256
                icrTypforum = CRC16(str_send_timer1, UBound(str_send_timer1))  'CRC效验码产生
                ReDim Preserve str_send_timer1(10)  '设定数组大小
                str_send_timer1(9) = icrTypforum Mod 256
                str_send_timer1(10) = icrTypforum \ 256
                Timer1.Enabled = True
                SerialPort1.Write(str_send_timer1, 0, 11) '发送报文
                
                
            ElseIf flay_set_time = 2 Or flay_set_time = 3 Or flay_set_time = 4 Or flay_set_time = 5 Or flay_set_time=7 Then
                Dim str_send_timer1(8) As Byte
                Label3.Text = ""
                timer = ComboBox_settime.SelectedIndex
                SerialPort1.PortName = com_partname
                SerialPort1.BaudRate = Cint(com_baud)
                SerialPort1.Parity = Cint(com_Parity)
                SerialPort1.DataBits = Cint(com_databit)
                SerialPort1.StopBits = Cint(com_stopbit)
                SerialPort1.Open()
                str_send_timer1(0) = select_addr_value
                str_send_timer1(1) = &H10
                str_send_timer1(2) = &H0
                str_send_timer1(3) = &H6             '产品的修改命令
                str_send_timer1(4) = 0
                str_send_timer1(5) = 1
                str_send_timer1(6) = 2
                str_send_timer1(7) = timer \ 256
                str_send_timer1(8) = timer Mod 256
                icrTypforum = CRC16(str_send_timer1, UBound(str_send_timer1))  'CRC效验码产生
                ReDim Preserve str_send_timer1(10)  '设定数组大小
                str_send_timer1(9) = icrTypforum Mod 256
                str_send_timer1(10) = icrTypforum \ 256
                Timer1.Enabled = True
                SerialPort1.Write(str_send_timer1, 0, 11) '发送报文
            
            ElseIf flay_set_time = 6 Then	
                Dim str_send_timer1(12) As Byte
                Label3.Text = ""

                timer = ComboBox_settime.SelectedIndex
                ' Register 2 is the ComboBox_f index plus one, and ShowRecieveData subtracts one
                ' on read, so index 4 is written as 5 and reads back as index 4. Register 3 is the
                ' ComboBox_sample index.
                f_sample_value=ComboBox_f.SelectedIndex+1
                f_autoscale_value=ComboBox_sample.SelectedIndex
                SerialPort1.PortName = com_partname
                SerialPort1.BaudRate = Cint(com_baud)
                SerialPort1.Parity = Cint(com_Parity)
                SerialPort1.DataBits = Cint(com_databit)
                SerialPort1.StopBits = Cint(com_stopbit)
                SerialPort1.Open()
                str_send_timer1(0) = select_addr_value
                str_send_timer1(1) = &H10
                str_send_timer1(2) = &H0
                str_send_timer1(3) = &H6             '产品的修改命令
                str_send_timer1(4) = 0
                str_send_timer1(5) = 3
                str_send_timer1(6) = 6
                str_send_timer1(7) = timer \ 256
                str_send_timer1(8) = timer Mod 256
                str_send_timer1(9) = f_sample_value \ 256
                str_send_timer1(10) = f_sample_value Mod 256
                str_send_timer1(11) =f_autoscale_value\256
                str_send_timer1(12) = f_autoscale_value Mod 256
                ' UBound is 12 here, so the CRC covers indices 0..12 and the frame written is 15
                ' bytes.
                icrTypforum = CRC16(str_send_timer1, UBound(str_send_timer1))  'CRC效验码产生
                ReDim Preserve str_send_timer1(14)  '设定数组大小
                str_send_timer1(13) = icrTypforum Mod 256
                str_send_timer1(14) = icrTypforum \ 256
                Timer1.Enabled = True
                SerialPort1.Write(str_send_timer1, 0, 15) '发送报文
            ElseIf flay_set_time = 10 Then
                Dim str_send_timer1(8) As Byte
                Label3.Text = ""
                timer = ComboBox_settime.SelectedIndex
                SerialPort1.PortName = com_partname
                SerialPort1.BaudRate = Cint(com_baud)
                SerialPort1.Parity = Cint(com_Parity)
                SerialPort1.DataBits = Cint(com_databit)
                SerialPort1.StopBits = Cint(com_stopbit)
                SerialPort1.Open()
                str_send_timer1(0) = select_addr_value
                str_send_timer1(1) = &H10
                str_send_timer1(2) = &H0
                str_send_timer1(3) = &H6             '产品的修改命令
                str_send_timer1(4) = 0
                str_send_timer1(5) = 1
                str_send_timer1(6) = 2
                str_send_timer1(7) = timer \ 256
                str_send_timer1(8) = timer Mod 256
                icrTypforum = CRC16(str_send_timer1, UBound(str_send_timer1))  'CRC效验码产生
                ReDim Preserve str_send_timer1(10)  '设定数组大小
                str_send_timer1(9) = icrTypforum Mod 256
                str_send_timer1(10) = icrTypforum \ 256
                Timer1.Enabled = True
                SerialPort1.Write(str_send_timer1, 0, 11) '发送报文
                
            End If
       
        End If
        Exit Sub
L0:
    End Sub
    
    ''' <summary>
    ''' Lets digits and Backspace through and marks every other key as handled so it is not entered.
    ''' </summary>
    Private Sub TextBox_time_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox_time_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim respon_time_value as integer
        If respon_time_value > 500 Then

        End If
    End Sub
    ''' <summary>
    ''' Sends an 8-byte function 6 frame that writes the two fixed bytes at indices 4 and 5 to
    ''' register 0x0009, then arms Timer1. It does not open the port, so the caller must open
    ''' SerialPort1 first, as Button_protuce_Click does. The 8-byte echo comes back through the
    ''' acknowledgement path.
    ''' </summary>
    Public Sub send_mima_progarm( )
        On Error GoTo L0
        Dim crc_value As Integer
        Dim str_send_munu_mima(5) As Byte
        str_send_munu_mima(0) = select_addr_value
        str_send_munu_mima(1) = &H6
        str_send_munu_mima(2) = 0
        str_send_munu_mima(3) = 9      '产品的修改命令
        str_send_munu_mima(4) = &H12
        str_send_munu_mima(5) = &H34
        crc_value = CRC16(str_send_munu_mima, UBound(str_send_munu_mima)) 'CRC效验码产生
        ReDim Preserve str_send_munu_mima(7)
        str_send_munu_mima(6) = crc_value Mod 256
        str_send_munu_mima(7) = crc_value \ 256
        SerialPort1.Write(str_send_munu_mima, 0, 8) '发送报文
        Timer1.Enabled = True
        Exit Sub
L0:
    End Sub

    ''' <summary>
    ''' Two-step model write. With flay_receive_display set to 1, the frame from send_mima_progarm
    ''' goes first. The model code from the radio buttons is then written as four ASCII bytes into
    ''' two registers from 0x0055.
    ''' </summary>
    Private Sub Button_protuce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_protuce.Click
        On Error GoTo L0
        Dim flay As Integer
        flay = MsgBox("您确定要修改产品型号吗！", vbYesNo, "提示")
        If flay = vbYes Then
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If
            SerialPort1.PortName = com_partname
            SerialPort1.BaudRate = Cint(com_baud)
            SerialPort1.Parity = Cint(com_Parity)
            SerialPort1.DataBits = Cint(com_databit)
            SerialPort1.StopBits = Cint(com_stopbit)
            SerialPort1.Open()
            flay_receive_display=1
            Call send_mima_progarm()
            ' The 100 ms pause and DoEvents give the first acknowledgement a chance to be handled.
            ' When it is, ShowRecieveData shows it without a prompt and resets the flag to 0, so
            ' the acknowledgement of the model frame brings up the success prompt.
            System.Threading.Thread.Sleep(100)  
            Application.DoEvents()
            Dim crc_value As Integer
            if RadioButton_AC.Checked=True then
                produce_array(0)=ASC("J")
            elseIf RadioButton_DC.Checked=True then
                 produce_array(0)=ASC("Z")
            elseIf RadioButton_ADC.Checked=True Then
                produce_array(0)=ASC("H")
            END IF
            if RadioButton_I.Checked=true Then
                produce_array(1)=ASC("I")
            elseIf RadioButton_U.Checked=true Then
                produce_array(1)=ASC("U")
            elseIf RadioButton_P.Checked=true Then
                produce_array(1)=ASC("P")
            elseIf RadioButton_H.Checked=true Then
                 produce_array(1)=ASC("H")
            End if
            if RadioButton_1.Checked=True Then
                produce_array(2)=asc("0")
                produce_array(3)=Asc("1")
            elseIf RadioButton_2.checked=True  then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("2")
            elseIf RadioButton_3.checked=True then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("3")
            elseIf RadioButton_4.checked=True Then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("4")
            elseIf RadioButton_5.Checked=True Then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("5")
            elseIf RadioButton_6.checked=True then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("6")
            elseIf RadioButton_7.checked=True Then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("7")
            elseIf RadioButton_8.Checked=True Then
                produce_array(2)=asc("0")
                produce_array(3)=Asc("8")
            elseIf RadioButton_9.checked=True Then
                 produce_array(2)=asc("0")
                produce_array(3)=Asc("9")
            elseif RadioButton_10.Checked=true Then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("0")
            elseIf RadioButton_11.Checked=True then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("1")
            elseIf RadioButton_12.checked=True then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("2")
            ElseIf RadioButton_13.checked=True then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("3")
            elseIf RadioButton_14.checked=True then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("4")
            elseIf RadioButton_15.checked=True then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("5")
            elseIf RadioButton_16.checked=True then
                produce_array(2)=asc("1")
            produce_array(3)=Asc("6")
            elseIf RadioButton_17.checked=True Then
                 produce_array(2)=asc("1")
                produce_array(3)=Asc("7")
            elseIf RadioButton_18.checked=True then
                 produce_array(2)=asc("1")
                produce_array(3)=Asc("8")
            elseIf RadioButton_19.checked=True then
                 produce_array(2)=asc("1")
                produce_array(3)=Asc("9")
            elseIf RadioButton_20.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("0")
            elseIf RadioButton_21.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("1")
            elseIf RadioButton_22.checked=True Then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("2")
            elseIf RadioButton_23.checked=True Then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("3")
            elseIf RadioButton_24.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("4")
             elseIf RadioButton_25.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("5")
             elseIf RadioButton_26.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("6")
             elseIf RadioButton_27.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("7")
             elseIf RadioButton_28.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("8")
             elseIf RadioButton_29.checked=True then
                 produce_array(2)=asc("2")
                produce_array(3)=Asc("9")
             elseIf RadioButton_30.checked=True then
                 produce_array(2)=asc("3")
                produce_array(3)=Asc("0")
             elseIf RadioButton_31.checked=True then
                 produce_array(2)=asc("3")
                produce_array(3)=Asc("1")
             elseIf RadioButton_32.checked=True then
                 produce_array(2)=asc("3")
                produce_array(3)=Asc("2")
             end if
            ' Frame: 7 header bytes and 4 ASCII bytes, with the CRC over indices 0..10 appended
            ' low byte first, 13 bytes in all.
            Dim str_send_product(10) As Byte
            str_send_product(0) = select_addr_value
            str_send_product(1) = &H10
            str_send_product(2) = &H0
            str_send_product(3) = &H55             '产品的修改命令
            str_send_product(4) = 0
            str_send_product(5) = 2
            str_send_product(6) = 4
            str_send_product(7) = produce_array(0)
            str_send_product(8) = produce_array(1)
            str_send_product(9) = produce_array(2)
            str_send_product(10) = produce_array(3)
            crc_value = CRC16(str_send_product, UBound(str_send_product)) 'CRC效验码产生
            ReDim Preserve str_send_product(12)
            str_send_product(11) = crc_value Mod 256
            str_send_product(12) = crc_value \ 256
            ' If the first acknowledgement already turned Timer1 off, this arms it again for the
            ' model frame.
            Timer1.Enabled = True
            SerialPort1.Write(str_send_product, 0, 13) '发送报文
           
        End If
        Exit Sub
L0:
    End Sub
    
    ''' <summary>
    ''' Only indexes 0 and 1 set f_auto. Other indexes leave the last value in place, and that value
    ''' is what a mode-0 time write sends.
    ''' </summary>
    Private Sub ComboBox_f_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_f.SelectedIndexChanged
        If  ComboBox_f.SelectedIndex=0 Then
            f_auto=0
        elseif ComboBox_f.SelectedIndex=1 Then
            f_auto=1
        End IF
    End Sub



    Private Sub TabPage_timers_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_timers_set.Click

    End Sub

    Private Sub ComboBox_addr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_addr.SelectedIndexChanged

    End Sub

    
    
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub ComboBox_settime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_settime.SelectedIndexChanged

    End Sub

    Private Sub ComboBox_baud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_baud.SelectedIndexChanged

    End Sub

    Private Sub RadioButton1_ADC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ADC.CheckedChanged

    End Sub
End Class
