''' <summary>The AGC44 screen (model JP12, address 6), opened from the search as the program does.</summary>
Public Class AGC44Tests
    ''' <summary>
    ''' Copies the requests logged from index `from` on, under the list's lock. The array can then
    ''' be scanned after the lock is released while the serving thread keeps appending. An index
    ''' past the end gives an empty array.
    ''' </summary>
    Private Shared Function Sent(ByVal from As Integer) As String()
        SyncLock Ui.Device.Requests
            Return Ui.Device.Requests.Skip(from).ToArray()
        End SyncLock
    End Function

    ''' <summary>
    ''' The cast throws InvalidCastException if the modal form is not an AGC44.
    ''' </summary>
    Private Shared Sub Open(ByVal body As Action(Of AGC44))
        Ui.Find(6)
        Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(), Sub(form) body(DirectCast(form, AGC44)))
    End Sub

    <Fact>
    Public Sub ReadingsAndEnergiesFollowTheDevice()
        Ui.Run(Sub()
                   Open(Sub(screen)
                            ' Ranges 250 V / 5 A from the search; raw × range / 10000, P/Q/S × 250 × 5.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_VA1.Text = "220.00", 3000))
                            Assert.Equal("220.25", screen.TextBox_vb1.Text)
                            Assert.Equal("222.75", screen.TextBox_VC4.Text)
                            Assert.Equal("2.0000", screen.TextBox_IA1.Text)
                            ' Power uses raw × 250 × 5 / 10000: 880.0 is raw 7040, and 1000.0 for
                            ' SA1 is raw 8000. PFA1 is then 880 / 1000 = 0.880, and its own
                            ' register reads 8800 / 10000.
                            Assert.Equal("880.0", screen.TextBox_PA1.Text)
                            ' Negative values come from registers above 0x7FFF, read as 16-bit
                            ' two's complement. The device stores -3520 as 62016, which shows as
                            ' -440.0.
                            Assert.Equal("-440.0", screen.TextBox_pb1.Text)
                            Assert.Equal("-187.5", screen.TextBox_qb1.Text)
                            Assert.Equal("1000.0", screen.TextBox_SA1.Text)
                            Assert.Equal("0.880", screen.TextBox_PFA1.Text)
                            Assert.Equal("-0.500", screen.TextBox_pfb1.Text)
                            ' The reply starts with address 06, function 03 and byte count 0x90 =
                            ' 144, so the poll reads 72 registers.
                            Assert.StartsWith("06 03 90 ", screen.TextBoxRecieve.Text)

                            ' 单相电能: 32-bit raw × 250 × 5 / 3600000 (states 10 and 11).
                            screen.TabControl1.SelectedIndex = 1
                            ' Energy uses the 32-bit raw value × 1250 / 3600000: 125.0 needs raw
                            ' 360000, and 1000.0 needs raw 2880000, more than one 16-bit register
                            ' holds.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_NVARHA1.Text = "125.0", 3000))
                            Assert.Equal("1000.0", screen.TextBox_FKWHA1.Text)
                            Assert.Equal("1137.5", screen.TextBox_FKWHC4.Text)
                            Assert.Equal("250.0", screen.TextBox_FVARHA1.Text)
                            Assert.Equal("50.0", screen.TextBox_NKWHA1.Text)
                            Assert.Equal("152.5", screen.TextBox_NVARHC4.Text)
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub EnergyClearsAskThenZeroTheirBlocks()
        Ui.Run(Sub()
                   ' This is the same array the device reads and writes, so the function 16 clears
                   ' below show up in it directly.
                   Dim table() As Integer = Ui.Device.Registers(6)
                   ' 96 = 4 × 24 registers, from 256 to 351. This covers the four energy blocks
                   ' that the clears zero, and Finally copies them back.
                   Dim saved() As Integer = table.Skip(256).Take(96).ToArray()
                   Try
                       Open(Sub(screen)
                                screen.TabControl1.SelectedIndex = 1
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_NVARHA1.Text = "125.0", 3000))

                                ' No: nothing is written and polling goes on.
                                Dim before As Integer = Ui.Device.Requests.Count
                                ' Staged before the click, because the confirmation box is shown
                                ' while PerformClick runs.
                                Ui.Answer = DialogResult.No
                                screen.Button_SNKVARH_CLEAR.PerformClick()
                                Assert.Equal("您确定要清零吗", Ui.Messages.Last())
                                ' Requests starting "06 03 01 " read registers 0x0100 to 0x01FF,
                                ' which hold the energy blocks. This proves polling went on after
                                ' the refusal.
                                Assert.True(Ui.WaitFor(Function() Sent(before).Any(Function(r) r.StartsWith("06 03 01 ")), 2000))
                                Assert.DoesNotContain(Sent(before), Function(r) r.StartsWith("06 10 "))
                                ' Register 328 is the first register of the block this button
                                ' would clear, and it still holds its loaded value.
                                Assert.NotEqual(0, table(328))

                                Ui.Answer = DialogResult.Yes
                                ' Each button is paired with the first register of its 24-register
                                ' block: 256, 280, 304 and 328.
                                For Each clear In {Tuple.Create(screen.Button_SFKWH_CLEAR, 256), Tuple.Create(screen.Button_SFKVARH, 280),
                                                   Tuple.Create(screen.Button_SNKWH_CLEAR, 304), Tuple.Create(screen.Button_SNKVARH_CLEAR, 328)}
                                    before = Ui.Device.Requests.Count
                                    Dim asked As Integer = Ui.Messages.Count
                                    clear.Item1.PerformClick()
                                    Assert.Equal(asked + 1, Ui.Messages.Count)
                                    ' The register in two hex bytes, e.g. 280 gives "01 18" and
                                    ' 328 gives "01 48".
                                    Dim start As String = (clear.Item2 \ 256).ToString("X2") & " " & (clear.Item2 Mod 256).ToString("X2")
                                    ' Function 0x10 writes 0x18 = 24 registers with byte count
                                    ' 0x30 = 48. The check runs without waiting, so the write is
                                    ' already logged when the click returns.
                                    Assert.Contains(Sent(before), Function(r) r.StartsWith("06 10 " & start & " 00 18 30 "))
                                    ' The device applies a function 16 write before replying, so
                                    ' all 24 registers of the block are zero here.
                                    Assert.All(table.Skip(clear.Item2).Take(24), Sub(v) Assert.Equal(0, v))
                                Next
                                ' The next energy polls read the zeroed blocks, so both fields
                                ' show 0.0.
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_NVARHA1.Text = "0.0" AndAlso screen.TextBox_FKWHA1.Text = "0.0", 3000))
                            End Sub)
                   Finally
                       Array.Copy(saved, 0, table, 256, saved.Length)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FailedEnergyClearShowsTheErrorAndPollingGoesOn()
        Ui.Run(Sub()
                   Open(Sub(screen)
                            screen.TabControl1.SelectedIndex = 1
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_FKWHA1.Text = "1000.0", 3000))

                            ' The port closes before the confirmed clear, so the write fails.
                            screen.SerialPort1.Close()
                            Ui.Answer = DialogResult.Yes
                            Ui.Messages.Clear()
                            screen.Button_SFKWH_CLEAR.PerformClick()
                            ' Two messages: the confirmation, then one more shown when the write
                            ' fails on the closed port.
                            Assert.Equal(2, Ui.Messages.Count)
                            Assert.Equal("您确定要清零吗", Ui.Messages(0))
                            ' The timer is still running after the failed write.
                            Assert.True(screen.Timer1.Enabled, "polling stopped")

                            screen.SerialPort1.Open()
                            Dim before As Integer = Ui.Device.Requests.Count
                            ' Energy polls go out again once the port is reopened.
                            Assert.True(Ui.WaitFor(Function() Sent(before).Any(Function(r) r.StartsWith("06 03 01 ")), 3000))
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub CommTabCountsAndClears()
        Ui.Run(Sub()
                   Open(Sub(screen)
                            ' Coming from the energy tab, the comm tab polls the readings again.
                            screen.TabControl1.SelectedIndex = 1
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_FKWHA1.Text = "1000.0", 3000))
                            ' Tab 3 is the comm tab, whose fields hold the send, receive and error
                            ' counts.
                            screen.TabControl1.SelectedIndex = 3
                            Dim count As Integer = CInt(screen.TextBox_receive_count.Text)
                            ' At least two more replies must be counted after switching tabs.
                            Assert.True(Ui.WaitFor(Function() CInt(screen.TextBox_receive_count.Text) >= count + 2, 3000))

                            screen.Button_clr_count.PerformClick()
                            ' The clear resets the counts at once, before any later reply can
                            ' raise them again.
                            Assert.Equal("0", screen.TextBox_send_count.Text)
                            Assert.Equal("0", screen.TextBox_receive_count.Text)
                            Assert.True(Ui.WaitFor(Function() CInt(screen.TextBox_receive_count.Text) >= 2, 3000))
                            ' Every reply the device sends carries a CRC computed over its own
                            ' bytes, so the error count stays at 0 here.
                            Assert.Equal("0", screen.TextBox_error_count.Text)
                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub DebugModeSendsPasswordAndCalibrationCommands()
        Ui.Run(Sub()
                   Try
                       ' Here Find runs inside Try, so the flag is restored even if the search
                       ' itself fails.
                       Ui.Find(6)
                       flay_clat_static = False
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, AGC44)
                                    Assert.True(screen.Button1.Visible)
                                    Dim before As Integer = Ui.Device.Requests.Count
                                    screen.Button1.PerformClick()
                                    Assert.Equal("产品读数", screen.Button1.Text)
                                    ' The check runs without waiting: the 0x1234 write to register
                                    ' 0xCE has gone out by the time the click returns.
                                    Assert.Contains(Sent(before), Function(r) r.StartsWith("06 06 00 CE 12 34 "))

                                    before = Ui.Device.Requests.Count
                                    screen.Button_zero.PerformClick()
                                    ' Function 0xCE is echoed by the device's default case. Its
                                    ' six bytes are matched without the CRC.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("06 CE C0 00 00 00 "), 2000))
                                    screen.Button3.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("06 06 00 64 00 01 "), 2000))
                                    ' The function 6 write of 1 to register 0x64 is now in the
                                    ' device's table. Finally resets it to 0.
                                    Assert.Equal(1, Ui.Device.Registers(6)(&H64))
                                    ' Polling stays off in debug mode: only the two commands went out.
                                    Assert.Equal(2, Sent(before).Length)

                                    screen.Button1.PerformClick()
                                    ' Leaving debug mode restarts the 72-register poll, whose
                                    ' reply begins "06 03 90 ".
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.StartsWith("06 03 90 "), 2000))
                                End Sub)
                   Finally
                       flay_clat_static = True
                       Ui.Device.Registers(6)(&H64) = 0
                   End Try
               End Sub)
    End Sub
End Class
