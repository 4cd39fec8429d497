''' <summary>
''' The multi-channel screens DUL24X_V2 and DUL24X_V5, opened as the program opens them: search,
''' row, receive_produce_name, then the screen's own timer, buttons and handlers.
''' </summary>
Public Class DULTests
    ''' <summary>The texts of the visible boxes among name1 to name24, in channel order.</summary>
    Private Shared Function Shown(ByVal form As Form, ByVal name As String) As String()
        ' Controls.Find with True searches nested containers such as tab pages, and the (0) index
        ' needs every box from name1 to name24 to exist. A control's Visible is True only when it
        ' and all its parents are shown. So boxes for unused channels, and boxes on an unselected
        ' tab, drop out, and the length of the result is the channel count on the current tab.
        Return Enumerable.Range(1, 24).Select(Function(k) form.Controls.Find(name & k, True)(0)).Where(Function(c) c.Visible).Select(Function(c) c.Text).ToArray()
    End Function

    ''' <summary>
    ''' Every caller finds a module before calling Open, because the screen that
    ''' receive_produce_name opens depends on the searched row. The body receives that screen as a
    ''' Form.
    ''' </summary>
    Private Shared Sub Open(ByVal body As Action(Of Form))
        Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(), body)
    End Sub

    <Fact>
    Public Sub V2ShowsTheChannelsOfTheCodeScaledByTheRange()
        Ui.Run(Sub()
                   ' Address 14 answers as ZU04, and the poll frame asserted below carries the
                   ' same address as its first byte, &H0E.
                   Ui.Find(14)
                   Open(Sub(form)
                            ' ZU04: four channels, range 250 over vi_range 10000; the fourth is negative.
                            Dim expected = {"220.00", "110.00", "48.00", "-24.00"}
                            ' Each value is raw × 250 / 10000, so 220.00 comes from a raw 8800 and
                            ' -24.00 from -960. The wait's result is not checked, because the
                            ' Assert.Equal after it reports the actual texts if they differ.
                            Ui.WaitFor(Function() Shown(form, "TextBox_VI").SequenceEqual(expected), 3000)
                            Assert.Equal(expected, Shown(form, "TextBox_VI"))
                            ' Modbus read of holding registers (function 03) at address &H0E, from
                            ' register 0, count &H1F = 31. StartsWith leaves the trailing CRC
                            ' bytes unchecked.
                            Assert.Contains(Ui.Device.Requests, Function(r) r.StartsWith("0E 03 00 00 00 1F "))
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub V2ShowsAnOddChannelCount()
        Ui.Run(Sub()
                   ' The HU08 module answers the search as HU07, which frmmain opens with 7 channels.
                   Ui.Device.Registers(24)(86) = AscW("0"c) * 256 + AscW("7"c)
                   Try
                       Ui.Find(24)
                   Finally
                       ' Restored in Finally right after the search, so the altered code does not
                       ' outlive Find even when Find throws.
                       Ui.Device.Registers(24)(86) = AscW("0"c) * 256 + AscW("8"c)
                   End Try
                   Open(Sub(form)
                            Dim screen = DirectCast(form, DUL24X_V2)
                            ' Seven values rising by 25 from 100.00, then 240.00, prove that
                            ' exactly seven boxes are visible, matching the seven channels from
                            ' the search.
                            Dim expected = {"100.00", "125.00", "150.00", "175.00", "200.00", "225.00", "240.00"}
                            Ui.WaitFor(Function() Shown(form, "TextBox_VI").SequenceEqual(expected), 3000)
                            Assert.Equal(expected, Shown(form, "TextBox_VI"))
                            ' Selecting tab 1 makes its boxes visible so that Shown can count the
                            ' TextBox_F boxes, and seven must show.
                            screen.TabControl1.SelectedIndex = 1
                            Assert.Equal(7, Shown(form, "TextBox_F").Length)
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub V2FrequencyTabPollsFromTwiceTheCountAlsoAfterDebugMode()
        Ui.Run(Sub()
                   Ui.Find(14)
                   ' False makes Button1 visible. Finally sets it back to True so that a failed
                   ' assertion does not leave it cleared.
                   flay_clat_static = False
                   Try
                       Open(Sub(form)
                                Dim screen = DirectCast(form, DUL24X_V2)
                                ' Debug mode stops the polling; the frequency tab starts it again.
                                screen.Button1.PerformClick()
                                ' The caption changes when debug mode starts, which confirms the
                                ' click took effect before the tab change that must restart
                                ' polling.
                                Assert.Equal("产品读数", screen.Button1.Text)
                                screen.TabControl1.SelectedIndex = 1
                                Dim expected = {"50.0", "50.1", "49.9", "50.0"}
                                Ui.WaitFor(Function() Shown(form, "TextBox_F").SequenceEqual(expected), 3000)
                                Assert.Equal(expected, Shown(form, "TextBox_F"))
                                ' The read starts at register 8, twice the four channels, with
                                ' count &H21 = 33. Frequency values show one decimal.
                                Assert.Contains(Ui.Device.Requests, Function(r) r.StartsWith("0E 03 00 08 00 21 "))
                            End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub V2DynamicDisplayBlanksEachTickAndStaticKeeps()
        Ui.Run(Sub()
                   Ui.Find(22)
                   Open(Sub(form)
                            Dim screen = DirectCast(form, DUL24X_V2)
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_VI1.Text = "230.00", 3000))
                            screen.RadioButton_dt.Checked = True
                            ' In dynamic display each tick first blanks the box and then refills
                            ' it with the same reading, and both waits need that cycle.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_VI1.Text = "", 1500))
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_VI1.Text = "230.00", 1500))
                            screen.RadioButton_jt.Checked = True
                            ' After switching to static the box must stay filled for a whole
                            ' second, so WaitFor returning False is the passing result.
                            Assert.False(Ui.WaitFor(Function() screen.TextBox_VI1.Text = "", 1000))
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub V2CommTabCountsAndClearsTheCounts()
        Ui.Run(Sub()
                   Ui.Find(23)
                   Open(Sub(form)
                            Dim screen = DirectCast(form, DUL24X_V2)
                            screen.TabControl1.SelectedIndex = 3
                            ' At least two counted replies prove more than one poll cycle. Val
                            ' turns an empty box into 0.
                            Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 2, 3000))
                            Assert.Equal("0", screen.TextBox_error_count.Text)
                            screen.Button_clr_count.PerformClick()
                            ' Clearing resets the send and receive counts to "0" at once. The wait
                            ' after it shows that counting resumes with the next reply.
                            Assert.Equal({"0", "0"}, {screen.TextBox_send_count.Text, screen.TextBox_receive_count.Text})
                            Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 1, 2000))
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub V5ScalesByTheSelectedRowsChannelsAndResolutionAfterAnotherModuleWasFound()
        Ui.Run(Sub()
                   ' ZH08: 4 voltage channels (range 250), then 4 current channels (range 5).
                   Dim expected = {"220.00", "221.50", "219.20", "48.00", "2.5000", "1.2000", "4.8000", "0.7500"}
                   Ui.Find(17)
                   Open(Sub(form) Assert.True(Ui.WaitFor(Function() Shown(form, "TextBox_VI").SequenceEqual(expected), 3000)))

                   ' A second search finds ZH08 and then ZI08 (0 voltage, 8 current channels, resolution 20000).
                   Dim comm As frmcomm = Ui.Search(17, 18)
                   ' A disposed frmcomm means the search window closed after both addresses
                   ' answered.
                   Assert.True(comm.IsDisposed, "the search did not end")
                   ' The shared v_channal, i_channal and vi_range now hold the last module found,
                   ' ZI08, not the row about to be opened.
                   Assert.Equal({0, 8, 20000}, {v_channal, i_channal, vi_range})
                   ' Row 0 is ZH08 again, so the screen must take its channels and resolution from
                   ' the row rather than from the shared values just checked.
                   Ui.Forms.frmmain.ListView1.Items(0).Selected = True
                   Open(Sub(form)
                            Dim screen = DirectCast(form, DUL24X_V5)
                            ' One counted reply ensures a poll has been shown before the exact
                            ' comparison with the earlier readings.
                            Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 1, 3000))
                            Assert.Equal(expected, Shown(form, "TextBox_VI"))
                            ' The range, channel and resolution boxes show ZH08's 250, 5, 4, 4 and
                            ' 10000, not ZI08's values.
                            Assert.Equal({"250", "5", "4", "4", "10000"}, {screen.TextBox_vrange.Text, screen.TextBox_irange.Text, screen.TextBox_v_channl.Text, screen.TextBox_i_channl.Text, screen.TextBox_fbl.Text})
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub V5CurrentCodeShowsOnlyTheCurrentRange()
        Ui.Run(Sub()
                   Ui.Find(18)
                   Open(Sub(form)
                            Dim screen = DirectCast(form, DUL24X_V5)
                            ' ZI08 V2.0: 8 current channels on range 5.
                            Dim expected = {"0.5000", "1.2500", "2.0000", "2.7500", "3.5000", "4.2500", "4.7500", "5.0000"}
                            Ui.WaitFor(Function() Shown(form, "TextBox_VI").SequenceEqual(expected), 3000)
                            Assert.Equal(expected, Shown(form, "TextBox_VI"))
                            ' With no voltage channels, the voltage range and voltage channel
                            ' boxes are hidden and only the current ones show.
                            Assert.Equal({False, True, False, True}, {screen.TextBox_vrange.Visible, screen.TextBox_irange.Visible, screen.TextBox_v_channl.Visible, screen.TextBox_i_channl.Visible})
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationBehindTheLockShowsEachReply()
        Ui.Run(Sub()
                   Ui.Find(14)
                   flay_clat_static = False
                   Try
                       Open(Sub(form)
                                Dim screen = DirectCast(form, DUL24X_V2)
                                ' Button1 is visible only because flay_clat_static was set False
                                ' above.
                                Assert.True(screen.Button1.Visible)
                                screen.Button1.PerformClick()
                                Assert.Equal("产品读数", screen.Button1.Text)
                                ' Debug mode writes &H1234 to register &HCE (function 06) on
                                ' address &H0E. Its echo is the first text in TextBoxRecieve.
                                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.StartsWith("0E 06 00 CE 12 34 "), 2000))
                                screen.Button_zero.PerformClick()
                                ' The zero reply must follow a line break, so it is appended after
                                ' the earlier reply rather than replacing it.
                                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains(vbCrLf & "0E CE C0 00 00 00 "), 2000))
                                Assert.Contains(Ui.Device.Requests, Function(r) r.StartsWith("0E CE C0 00 00 00 "))
                            End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub V5CommandsOnAClosedPortSayTheSendFailedAndInitKeepsTheScreen()
        Ui.Run(Sub()
                   Ui.Find(17)
                   flay_clat_static = False
                   Try
                       Open(Sub(form)
                                Dim screen = DirectCast(form, DUL24X_V5)
                                screen.Button1.PerformClick()
                                ' The adapter is pulled in debug mode.
                                screen.SerialPort1.Close()
                                ' The message count before the commands is the baseline, and zero
                                ' must add exactly one message.
                                Dim asked As Integer = Ui.Messages.Count
                                screen.Button_zero.PerformClick()
                                Assert.Equal(asked + 1, Ui.Messages.Count)
                                screen.Button_init.PerformClick()
                                ' Init adds two messages: its question and then the send failure,
                                ' in that order, with nothing after them.
                                Assert.Equal({"产品初始化，初始化后产品将需要重新调试", "初始化指令发送失败"}, Ui.Messages.Skip(asked + 1))
                                Assert.True(screen.Visible)
                                ' The screen stays open and frmmain keeps its single row, because
                                ' the module was not initialised.
                                Assert.Equal(1, Ui.Forms.frmmain.ListView1.Items.Count)
                            End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub V2OpensWithAMessageWhenItsPortIsGone()
        Ui.Run(Sub()
                   Ui.Find(14)
                   ' The module was found, then its port went away (an unplugged adapter).
                   com_partname = "/dev/ttyGONE"
                   ' Clearing first lets Assert.Single count only the messages raised while the
                   ' screen opens.
                   Ui.Messages.Clear()
                   Dim shown As Boolean = False
                   ' The body only records the type, and it must run, which proves the screen
                   ' opened despite the message.
                   Open(Sub(form) shown = TypeOf form Is DUL24X_V2)
                   Assert.True(shown, "the screen did not open")
                   Assert.Single(Ui.Messages)
               End Sub)
    End Sub
End Class
