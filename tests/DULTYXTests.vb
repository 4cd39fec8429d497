''' <summary>
''' DULT24X_V1 (model ZT08, address 20) and YX0024 (model YX00 + "24", address 21), opened as the
''' program opens them: search, select the row, receive_produce_name.
''' </summary>
Public Class DULTYXTests
    ''' <summary>The 24 status labels of YX0024, "1" first for bit 0.</summary>
    Private Shared Function Bits(ByVal screen As YX0024) As String
        ' Controls.Find searches child controls too and takes the first match. A label missing
        ' from the screen throws on (0). Bit 0 comes first in the string.
        Return String.Concat(Enumerable.Range(0, 24).Select(Function(n) screen.Controls.Find("Label_bit" & n, True)(0).Text))
    End Function

    <Fact>
    Public Sub DULTShowsSignedChannelsScaledByRange()
        Ui.Run(Sub()
                   Ui.Find(20)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, DULT24X_V1)
                                ' raw × 1000 / 10000: 5000 -2500 7350 1234 -820 9998 315 4560
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_Vi8.Text = "456.0", 3000), screen.TextBox_Vi8.Text)
                                ' The device stores -2500 as 63036, which the screen reads as
                                ' signed 16 bits, giving -250.0.
                                Assert.Equal({"500.0", "-250.0", "735.0", "123.4", "-82.0", "999.8", "31.5", "456.0"},
                                             {screen.TextBox_VI1.Text, screen.TextBox_VI2.Text, screen.TextBox_VI3.Text, screen.TextBox_vi4.Text,
                                              screen.TextBox_vi5.Text, screen.TextBox_Vi6.Text, screen.TextBox_Vi7.Text, screen.TextBox_Vi8.Text})
                                Assert.True(screen.TextBox_Vi8.Visible)
                                ' Eight channels are shown, so the ninth field stays hidden.
                                Assert.False(screen.TextBox_vi9.Visible)
                                ' Address 0x14 = 20, function 03, 31 registers from 0, CRC 06 C7.
                                Assert.Contains("14 03 00 00 00 1F 06 C7", Ui.Device.Requests)
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub DULTZeroCutOffIsWrittenApartFromThePolls()
        Ui.Run(Sub()
                   Ui.Find(20)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, DULT24X_V1)
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_VI1.Text = "500.0", 3000))
                                Ui.Device.Registers(20)(&H4E) = 0
                                ' OK is pressed on a poll's tick, right after the poll went out.
                                Ui.AnswerInputBox("80", screen.Timer1)
                                screen.Button_CUT_ZERO.PerformClick()
                                ' Register 0x4E was cleared beforehand, so 80 here can only come
                                ' from the screen's write.
                                Assert.True(Ui.WaitFor(Function() Ui.Device.Registers(20)(&H4E) = 80, 2000))
                                ' 80 = 0x0050, written by function 6 to register 0x004E.
                                Assert.Contains("14 06 00 4E 00 50 EB 24", Ui.Device.Requests)
                                Dim count As Integer = Val(screen.TextBox_receive_count.Text)
                                ' Val is used because it tolerates an empty or non-numeric count.
                                Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) > count, 2000), "polling did not resume")
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub YX0024ShowsTheStatusBitsOfRegisters0And1()
        Ui.Run(Sub()
                   Ui.Find(21)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, YX0024)
                                ' R0:R1 = 00A5 3C69
                                Assert.True(Ui.WaitFor(Function() Bits(screen) = "100101100011110010100101", 3000), Bits(screen))
                                ' Bit 0 is 1 and shows red; bit 1 is 0 and shows black.
                                Assert.Equal(Drawing.Color.Red, screen.Label_bit0.ForeColor)
                                Assert.Equal(Drawing.Color.Black, screen.Label_bit1.ForeColor)
                                ' Address 0x15 = 21, function 03, 0x38 = 56 registers from 0.
                                Assert.Contains("15 03 00 00 00 38 47 0C", Ui.Device.Requests)
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub YX0024CounterTabCountsAndClears()
        Ui.Run(Sub()
                   Ui.Find(21)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, YX0024)
                                Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 2, 3000))
                                screen.TabControl1.SelectedIndex = 1
                                ' Entering the tab restarts the counts.
                                Assert.Equal({"0", "0", "0"}, {screen.TextBox_send_count.Text, screen.TextBox_receive_count.Text, screen.TextBox_error_count.Text})
                                ' The width after the switch to the counter tab is checked as
                                ' well.
                                Assert.Equal(543, screen.Width)
                                Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 3, 3000))
                                ' At least as many sends as replies have been counted.
                                Assert.True(Val(screen.TextBox_send_count.Text) >= 3)
                                screen.Button_clr_count.PerformClick()
                                Assert.Equal({"0", "0", "0"}, {screen.TextBox_send_count.Text, screen.TextBox_receive_count.Text, screen.TextBox_error_count.Text})
                                Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 1, 3000))
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub YX0024SwitchesAllRelaysOnInDebugMode()
        Ui.Run(Sub()
                   Ui.Find(21)
                   flay_clat_static = False
                   ' Registers 0 and 1 hold the 24 relay bits. They are saved so that Finally can
                   ' undo the relay switching.
                   Dim saved() As Integer = Ui.Device.Registers(21).Take(2).ToArray()
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, YX0024)
                                    Assert.True(screen.Button1.Visible)
                                    screen.Button1.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("15 06 00 CE 12 34 E6 56"), 2000), screen.TextBoxRecieve.Text)
                                    Assert.True(screen.Button_REALY_ON.Enabled)
                                    screen.Button_REALY_ON.PerformClick()
                                    ' This is the device's reply to function 15: the first six
                                    ' bytes plus a CRC over them. It differs from the request,
                                    ' which is eight bytes longer.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("15 0F 00 00 00 18 56 D5"), 2000), screen.TextBoxRecieve.Text)
                                    ' 0x18 = 24 coils from coil 0, 03 data bytes, all FF. The
                                    ' device then sets register 1 to 0xFFFF and bits 0-7 of
                                    ' register 0.
                                    Assert.Contains("15 0F 00 00 00 18 03 FF FF FF 31 B4", Ui.Device.Requests)
                                    ' Back to 产品读数: the status row shows all 24 relays on.
                                    screen.Button1.PerformClick()
                                    ' All 24 bits are set, because register 0 becomes 0xA5 Or 0xFF
                                    ' = 0xFF.
                                    Assert.True(Ui.WaitFor(Function() Bits(screen) = New String("1"c, 24), 3000), Bits(screen))
                                    screen.Button1.PerformClick()
                                    screen.Button_REALY_OFF.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("15 0F 00 00 00 18 56 D5"), 2000), screen.TextBoxRecieve.Text)
                                    screen.Button1.PerformClick()
                                    ' Clearing bits 16-23 leaves register 0 at 0, so no bit is
                                    ' left on.
                                    Assert.True(Ui.WaitFor(Function() Bits(screen) = New String("0"c, 24), 3000), Bits(screen))
                                End Sub)
                   Finally
                       flay_clat_static = True
                       Array.Copy(saved, Ui.Device.Registers(21), 2)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub YX0024SwitchesAnyOfItsTwentyFourRelays()
        Ui.Run(Sub()
                   Ui.Find(21)
                   flay_clat_static = False
                   Dim saved() As Integer = Ui.Device.Registers(21).Take(2).ToArray()
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, YX0024)
                                    screen.Button1.PerformClick()
                                    Ui.AnswerInputBox("24")
                                    ' Relay 24 is coil 0x17 = 23: the number typed, minus one.
                                    screen.Button_SREALY_ON.PerformClick()
                                    ' For function 5 the echo equals the eight-byte request, so
                                    ' the reply shown and the logged request are the same text.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("15 05 00 17 FF 00 3F 2A"), 2000), screen.TextBoxRecieve.Text)
                                    Assert.Contains("15 05 00 17 FF 00 3F 2A", Ui.Device.Requests)
                                    Dim sent As Integer = Ui.Device.Requests.Count
                                    Ui.AnswerInputBox("25")
                                    screen.Button_SREALY_OFF.PerformClick()
                                    ' 25 is beyond the 24 relays, so the screen shows 通道错误 instead
                                    ' of sending.
                                    Assert.True(Ui.WaitFor(Function() Ui.Messages.Contains("通道错误"), 2000))
                                    Ui.Idle(200)
                                    ' After 200 ms idle, no new request has reached the device.
                                    Assert.Equal(sent, Ui.Device.Requests.Count)
                                    ' Relay 24 off, then on again: back at 产品读数 its bit (the last) follows.
                                    Ui.AnswerInputBox("24")
                                    screen.Button_SREALY_OFF.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("15 05 00 17 00 00"), 2000), screen.TextBoxRecieve.Text)
                                    screen.Button1.PerformClick()
                                    ' Coil 23 is bit 7 of register 0. Clearing it turns 0xA5 into
                                    ' 0x25, so the last character becomes 0.
                                    Assert.True(Ui.WaitFor(Function() Bits(screen) = "100101100011110010100100", 3000), Bits(screen))
                                    screen.Button1.PerformClick()
                                    Ui.AnswerInputBox("24")
                                    screen.Button_SREALY_ON.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("15 05 00 17 FF 00"), 2000), screen.TextBoxRecieve.Text)
                                    screen.Button1.PerformClick()
                                    ' Setting coil 23 again restores 0xA5, and with it the loaded
                                    ' pattern.
                                    Assert.True(Ui.WaitFor(Function() Bits(screen) = "100101100011110010100101", 3000), Bits(screen))
                                End Sub)
                   Finally
                       flay_clat_static = True
                       Array.Copy(saved, Ui.Device.Registers(21), 2)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub DULTInitWithTheWriteFailingKeepsTheScreenAndTheList()
        Ui.Run(Sub()
                   Ui.Find(20)
                   flay_clat_static = False
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, DULT24X_V1)
                                    screen.Button1.PerformClick()
                                    ' The adapter is gone: every init write fails.
                                    screen.SerialPort1.Close()
                                    ' Init is pressed with the port closed, so its writes cannot
                                    ' reach the device.
                                    screen.Button_init.PerformClick()
                                    Assert.Contains("产品初始化，初始化后产品将需要重新调试", Ui.Messages)
                                    ' The failed init leaves the screen open and shown.
                                    Assert.False(screen.IsDisposed)
                                    Assert.True(screen.Visible)
                                    ' The main list still holds exactly one row after the failure.
                                    Assert.Equal(1, Ui.Forms.frmmain.ListView1.Items.Count)
                                End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub
End Class
