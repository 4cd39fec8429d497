''' <summary>
''' The DC collector screens: HP08 (models HP08 and ZP08, modules 7 and 8) and ZP08 (model 4408,
''' module 9), opened from the search as the program does, polling the device stand-in.
''' Ranges from the search are 250 V and 5 A, so V = raw/40, I = raw/2000, P = raw/8 and
''' kWh = raw/2880. The program keeps a screen's default instance between openings (and Load
''' hides Button1 under the lock for good), so each test starts from a new one.
''' </summary>
Public Class HP08Tests
    <Fact>
    Public Sub HP08ShowsTheReadingsOfBothPolls()
        Ui.Run(Sub()
                   ' Address 7 is an HP08. V = raw/40 gives 220.00 from raw 8800, and I = raw/2000
                   ' gives 2.0600 from raw 4120.
                   Ui.Find(7)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, HP08)
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_V1.Text = "220.00", 4000))
                                ' P = raw/8 gives -467.5 from raw -3740. kWh = raw/2880 gives
                                ' 1234.5 from raw 3555360, which is above 65535 and so needs more
                                ' than one 16-bit register.
                                Assert.Equal({"2.0600", "-467.5", "1234.5", "2345.5", "890.0", "-121.00", "-1.0350"},
                                             {screen.TextBox_I2.Text, screen.TextBox_P3.Text, screen.TextBox_FKWH1.Text, screen.TextBox_FKWH2.Text,
                                              screen.TextBox_NKWH8.Text, screen.TextBox_DV5.Text, screen.TextBox_DI8.Text})
                                screen.TabControl1.SelectedIndex = 1
                                ' Frequency, power factor, Q and S come from the second poll,
                                ' which tab 1 starts. The wait allows for that poll's first reply.
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_F2.Text = "49.98", 4000))
                                Assert.Equal({"-0.987", "100.0", "537.5"}, {screen.TextBox_PF3.Text, screen.TextBox_Q1.Text, screen.TextBox_S8.Text})
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZP08ShowsEveryEnergyNegativePowerAndFrequency()
        Ui.Run(Sub()
                   Ui.Find(9)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, ZP08)
                                ' Address 9 is ZP08 (model 4408), where 240.00 is raw 9600 at
                                ' raw/40.
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_V1.Text = "240.00", 3000))
                                ' -154.5 is raw -1236 at raw/8, and 300.0 kWh is raw 864000 at
                                ' raw/2880.
                                Assert.Equal({"-154.5", "300.0", "11400.7", "11355.2"},
                                             {screen.TextBox_P2.Text, screen.TextBox_FKWH3.Text, screen.TextBox_FKWH6.Text, screen.TextBox_NKWH5.Text})
                                ' The frequency read starts at register flay_v_i * 2 = 32.
                                screen.TabControl1.SelectedIndex = 1
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_F2.Text = "49.9", 3000))
                                ' With the start at register 32, the first frequency box reads
                                ' 50.0 and the second 49.9.
                                Assert.Equal("50.0", screen.TextBox_F1.Text)
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZeroMaskWritesTheValueAndPollingGoesOnWhenTheBoxIsCancelled()
        Ui.Run(Sub()
                   Ui.Find(7)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, HP08)
                                ' The answer is set before the click, so the input box that the
                                ' button shows returns "300".
                                Ui.AnswerInputBox("300")
                                screen.Button_CUT_ZERO.PerformClick()
                                ' Register &H4E (78) takes the typed 300. The unlock write
                                ' asserted next (&H1234 to register &HCE) goes out with it.
                                Assert.True(Ui.WaitFor(Function() Ui.Device.Registers(7)(&H4E) = 300, 1000))
                                Assert.Contains(Requests(), Function(r) r.StartsWith("07 06 00 CE 12 34 "))

                                ' Nothing stands for a cancelled box, and the button must return
                                ' without stopping the poll.
                                Ui.AnswerInputBox(Nothing)
                                screen.Button_CUT_ZERO.PerformClick()
                                ' Counts the poll frames (76 = &H4C registers from register 0)
                                ' before the cancel. A larger count later shows that polling went
                                ' on.
                                Dim polls As Integer = Requests().Count(Function(r) r.StartsWith("07 03 00 00 00 4C "))
                                Assert.True(Ui.WaitFor(Function() Requests().Count(Function(r) r.StartsWith("07 03 00 00 00 4C ")) > polls, 2500), "polling stopped")
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZeroCalibrationInDebugModeBehindTheLockThenTheFrequencyTabPolls()
        Ui.Run(Sub()
                   Ui.Find(9)
                   flay_clat_static = False
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, ZP08)
                                    screen.Button1.PerformClick()
                                    ' Button1 enters debug mode by writing &H1234 to register &HCE
                                    ' on address 9.
                                    Assert.Contains(Requests(), Function(r) r.StartsWith("09 06 00 CE 12 34 "))
                                    screen.Button_zero.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("09 CE C0 00 00 00 "), 2000))
                                    screen.TabControl1.SelectedIndex = 1
                                    ' Debug mode stops polling, so this checks that selecting the
                                    ' frequency tab starts the frequency poll again.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBox_F1.Text = "50.0", 2000), "the frequency tab stays silent after debug mode")
                                End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub InitOnAFailedPortKeepsTheScreenAndTheListAndSaysSo()
        Ui.Run(Sub()
                   Ui.Find(7)
                   flay_clat_static = False
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, HP08)
                                    screen.Button1.PerformClick()
                                    ' The line fails (the port is gone) before the init is confirmed.
                                    screen.SerialPort1.Close()
                                    ' Baseline for the two expected messages: the init question,
                                    ' answered Yes, and then the write's error.
                                    Dim shown As Integer = Ui.Messages.Count
                                    screen.Button_init.PerformClick()
                                    ' The init question (answered Yes), then the write's error.
                                    Assert.True(Ui.WaitFor(Function() Ui.Messages.Count = shown + 2, 2000), String.Join("|", Ui.Messages))
                                    ' A failed write must not close the screen or remove the
                                    ' module's row from frmmain.
                                    Assert.True(screen.Visible, "the screen closed as if the module had been initialised")
                                    Assert.Equal(1, Ui.Forms.frmmain.ListView1.Items.Count)
                                End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub IpInitOnAClosedPortKeepsTheScreen()
        Ui.Run(Sub()
                   Ui.Find(7)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, HP08)
                                ' The designer hides the button; the test shows it to click it.
                                screen.Button_IP_INIT.Visible = True
                                ' With the port closed, the IP init write cannot go out, and the
                                ' screen must stay open.
                                screen.SerialPort1.Close()
                                screen.Button_IP_INIT.PerformClick()
                                Assert.True(screen.Visible)
                            End Sub)
               End Sub)
    End Sub

    Private Shared Function Requests() As String()
        ' Copying inside SyncLock on the list gives a fixed array, so callers count over a
        ' snapshot while the log may keep growing.
        SyncLock Ui.Device.Requests
            Return Ui.Device.Requests.ToArray()
        End SyncLock
    End Function
End Class
