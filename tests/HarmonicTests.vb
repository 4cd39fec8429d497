''' <summary>
''' The combined-transmitter screens AG4C_harmonic (AJ62, JP23 V1.0), AG4C_harmonic_V2 (JP23 V2.0)
''' and AG4C_harmonic_V3 (JP23 V3.0), opened from the search as the program does, against the
''' stand-in modules 2 to 5 of stubs/devices.txt.
''' </summary>
Public Class HarmonicTests
    ''' <summary>Searches address, selects its row and runs body inside the screen frmmain opens.</summary>
    Private Shared Sub Open(Of T As Form)(ByVal address As Integer, ByVal body As Action(Of T), Optional ByVal unlocked As Boolean = False)
        Ui.Run(Sub()
                   Ui.Find(address)
                   ' Tests pass unlocked:=True to get Button1 and the calibration buttons. The
                   ' others keep the lock, and Finally restores True either way.
                   flay_clat_static = Not unlocked
                   Try
                       Dim shown As Form = Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                                    Sub(form)
                                                        ' The body runs only once the screen is
                                                        ' Form.ActiveForm. Otherwise the assertion fails
                                                        ' with the given message before any click or tab
                                                        ' change.
                                                        Assert.True(Ui.WaitFor(Function() Form.ActiveForm Is form, 1000), "the screen is not active")
                                                        body(DirectCast(form, T))
                                                    End Sub)
                       ' xUnit's IsType needs the exact type T, so a screen of a type derived from
                       ' T would fail here.
                       Assert.IsType(Of T)(shown)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    ''' <summary>Waits until every box shows its text (the dynamic display blanks them on each poll).</summary>
    Private Shared Sub Shows(ByVal ParamArray pairs() As Object)
        ' The pairs alternate a control and its expected text. An odd length throws when pairs(i +
        ' 1) is read.
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Dim box As Control = DirectCast(pairs(i), Control)
            Dim text As String = CStr(pairs(i + 1))
            ' box and text are declared inside the loop, so each lambda sees its own pair. The
            ' failure message shows the text found at the time of failure.
            Assert.True(Ui.WaitFor(Function() box.Text = text, 2000), box.Name & " shows """ & box.Text & """, not """ & text & """")
        Next
    End Sub

    Private Shared Function Sent(ByVal frame As String) As Boolean
        Return Count(frame) > 0
    End Function

    Private Shared Function Count(ByVal frame As String) As Integer
        SyncLock Ui.Device.Requests
            ' Frames are compared whole with =, so each expected string must include its two CRC
            ' bytes, unlike the StartsWith prefixes in DULTests and HP08Tests.
            Return Ui.Device.Requests.Where(Function(r) r = frame).Count()
        End SyncLock
    End Function

    <Fact>
    Public Sub JP23V1ShowsBothCircuitsAndHoldsStaticReadings()
        ' Address 3 answers as JP23 V1.0, which opens AG4C_harmonic.
        Open(Of AG4C_harmonic)(3,
            Sub(screen)
                Assert.True(screen.TabControl1.Visible)
                Shows(screen.TextBox_VA, "220.30", screen.TextBox_IB, "4.993", screen.TextBox_PFB, "0.502",
                      screen.TextBox_PA, "553", screen.TextBox_QA, "953", screen.TextBox_SC, "1104", screen.TextBox_F, "50.03",
                      screen.TextBox_UBFKWH, "249.912", screen.TextBox_UCNKWH, "743.736", screen.TextBox_pt100_1, "25.6℃")
                ' A read (03) from register &HB1 = 177, count &H2C = 44, followed by the Modbus
                ' CRC bytes 15 D2.
                Assert.True(Sent("03 03 00 B1 00 2C 15 D2"))
                ' Dynamic display (the default) blanks the boxes on every poll; static keeps them.
                Assert.True(Ui.WaitFor(Function() screen.TextBox_VA.Text = "", 1000))
                ' Static display: once VA shows 220.30 again, it must stay filled for 800 ms.
                screen.RadioButton_jt.Checked = True
                Shows(screen.TextBox_VA, "220.30")
                Assert.False(Ui.WaitFor(Function() screen.TextBox_VA.Text = "", 800))

                ' Tab 1 is the second circuit, whose boxes carry the suffix 2.
                screen.TabControl1.SelectedIndex = 1
                Shows(screen.TextBox_VA2, "230.30", screen.TextBox_IB2, "3.993", screen.TextBox_PFB2, "0.504",
                      screen.TextBox_PA2, "463", screen.TextBox_F2, "50.04", screen.TextBox_UB2FKWH, "131.164")
            End Sub)
    End Sub

    <Fact>
    Public Sub AJ62HarmonicTabFollowsTheChosenChannel()
        Open(Of AG4C_harmonic)(2,
            Sub(screen)
                ' Tab 2 shows the harmonics of one channel. A1 voltage is chosen by default.
                screen.TabControl1.SelectedIndex = 2
                ' A1 voltage (&H1DC) by default, then B1 current (&H230).
                Shows(screen.TextBox_haraii, "3.02", screen.TextBox_har2, "0.30", screen.TextBox_har3, "3.00")
                screen.RadioButton_harib.Checked = True
                Shows(screen.TextBox_haraii, "8.42", screen.TextBox_har2, "0.34", screen.TextBox_har3, "8.04", screen.TextBox_har21, "1.18", screen.TextBox_har22, "8.52")
                ' Choosing B1 current moves the read to start register &H230 = 560, with count
                ' &H21 = 33.
                Assert.True(Sent("02 03 02 30 00 21 84 56"))
            End Sub)
    End Sub

    <Fact>
    Public Sub JP23V2ShowsReadingsHarmonicsAndClearsCounts()
        Open(Of AG4C_harmonic_V2)(4,
            Sub(screen)
                Shows(screen.TextBox_V_ALARM, "264.00", screen.TextBox_VA, "220.40", screen.TextBox_IA, "5.004",
                      screen.TextBox_PFB, "0.503", screen.TextBox_PA, "554", screen.TextBox_F, "50.04",
                      screen.TextBox_UBFKWH, "250.912", screen.TextBox_pt100_1, "25.7℃")
                ' Status bit 6 (PT100_1 fault) colours its box.
                Assert.Equal(System.Drawing.Color.Red, screen.TextBox_pt100_1.BackColor)
                ' Address 4 polls from register &H60 = 96, with count &H2D = 45.
                Assert.True(Sent("04 03 00 60 00 2D 85 9C"))

                screen.TabControl1.SelectedIndex = 1
                Shows(screen.TextBox_VA2, "230.40", screen.TextBox_IA2, "4.004", screen.TextBox_PFB2, "0.505",
                      screen.TextBox_F2, "50.05", screen.TextBox_UB2FKWH, "131.264")
                screen.TabControl1.SelectedIndex = 2
                Shows(screen.TextBox_haraii, "3.04", screen.TextBox_har3, "3.00", screen.TextBox_har21, "0.42", screen.TextBox_har22, "3.14")

                screen.TabControl1.SelectedIndex = 4
                ' Tab 4 holds the counters, and at least two replies are counted first so that the
                ' clear is visible.
                Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 2, 2000))
                screen.Button_clr_count.PerformClick()
                Assert.Equal({"0", "0", "0"}, {screen.TextBox_send_count.Text, screen.TextBox_receive_count.Text, screen.TextBox_error_count.Text})
                ' After the clear all three counters read "0", and the next reply makes the
                ' receive count exactly "1".
                Assert.True(Ui.WaitFor(Function() screen.TextBox_receive_count.Text = "1", 2000))
                ' The receive area logs sent and received frames.
                screen.Button_display_receive.PerformClick()
                ' The log must hold the sent poll frame, preceded by a space, and a line with the
                ' receive label.
                Assert.True(Ui.WaitFor(Function() screen.RichTextBox_receive.Text.Contains(" 04 03 00 60 00 2D 85 9C") AndAlso screen.RichTextBox_receive.Text.Contains("接收:"), 2000), screen.RichTextBox_receive.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub JP23V3ShowsReadingsAndSwitchesRelays()
        ' Address 5 answers as JP23 V3.0, which opens AG4C_harmonic_V3.
        Open(Of AG4C_harmonic_V3)(5,
            Sub(screen)
                Shows(screen.TextBox_V_ALARM, "264.00", screen.TextBox_VA, "220.50", screen.TextBox_IA, "5.005",
                      screen.TextBox_PFB, "0.504", screen.TextBox_PA, "555", screen.TextBox_F, "50.05",
                      screen.TextBox_UBFKWH, "251.912")
                ' Status bit 2 (RN7302_1 fault) colours its label.
                Assert.Equal(System.Drawing.Color.Red, screen.Label_RN7302_1.ForeColor)

                screen.TabControl1.SelectedIndex = 1
                Shows(screen.TextBox_VA2, "230.50", screen.TextBox_PFB2, "0.506", screen.TextBox_F2, "50.06",
                      screen.TextBox_UB2FKWH, "131.364", screen.TextBox_u4, "24.00")
                screen.Button_realay2_on.PerformClick()
                ' Relay 2 on writes &HFF00 to register &H5D = 93 and off writes 0. Each wait reads
                ' the device's register, not the screen.
                Assert.True(Ui.WaitFor(Function() Ui.Device.Registers(5)(&H5D) = &HFF00, 1000))
                screen.Button_realay2_off.PerformClick()
                Assert.True(Ui.WaitFor(Function() Ui.Device.Registers(5)(&H5D) = 0, 1000))
                Assert.True(Sent("05 06 00 5D FF 00 58 6C") And Sent("05 06 00 5D 00 00 19 9C"))
                ' Polling goes on after the relay replies.
                Ui.Device.Registers(5)(141 + 12) = 23456
                Shows(screen.TextBox_VA2, "234.56")
                ' Puts back 23050, the value shown earlier as 230.50.
                Ui.Device.Registers(5)(141 + 12) = 23050
            End Sub)
    End Sub

    <Fact>
    Public Sub JP23V1CalibratesAndClearsEnergyInDebugMode()
        Open(Of AG4C_harmonic)(3,
            Sub(screen)
                Assert.True(screen.Button1.Visible)
                ' The PF reading must show before the click, because the calibration frame carries
                ' it.
                Shows(screen.TextBox_PFB, "0.502")
                screen.Button1.PerformClick()
                ' Debug mode writes &H55AA to register &H4E on address 3. The echo appears in
                ' TextBoxRecieve.
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("03 06 00 4E 55 AA 57 10"), 1000))
                ' The data byte is the PF reading 502 Mod 256.
                screen.RadioButton_PFB.Checked = True
                screen.Button_hand_cal.PerformClick()
                ' 502 Mod 256 = 246 = &HF6, the frame's fifth byte. &HCD after &HAE selects PFB.
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("03 AE CD 00 00 F6 57 1A"), 1000))
                Assert.True(Sent("03 AE CD 00 00 F6 57 1A"))
                screen.Button_zero.PerformClick()
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("03 AE C0 00 00 00 D5 F0"), 1000))
                ' Energy clear asks first (answered Yes), then writes &HAA55 to register &HFF.
                screen.Button_energy.PerformClick()
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("03 06 00 FF AA 55 06 87"), 1000))
                Assert.Equal("您确定要清零吗", Ui.Messages.Last())
                ' The question is the last message, and the device's register &HFF (255) confirms
                ' the write of &HAA55.
                Assert.Equal(&HAA55, Ui.Device.Registers(3)(&HFF))
            End Sub, unlocked:=True)
    End Sub

    <Fact>
    Public Sub JP23V2CalibratesSecondCircuitPowerFactorAndPhase()
        Open(Of AG4C_harmonic_V2)(4,
            Sub(screen)
                screen.TabControl1.SelectedIndex = 1
                Shows(screen.TextBox_PFB2, "0.505")
                ' The second circuit's PF is read on tab 1 first, and tab 0 is selected again
                ' before debug mode starts.
                screen.TabControl1.SelectedIndex = 0
                screen.Button1.PerformClick()
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("04 06 00 4E 55 AA 56 A7"), 1000))
                ' The data byte is the second circuit's PF reading 505 Mod 256.
                screen.RadioButton_PFB2.Checked = True
                screen.Button_hand_cal.PerformClick()
                ' 505 Mod 256 = 249 = &HF9. Choosing PFB2 puts &HDA after &HAE where PFB uses
                ' &HCD.
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("04 AE DA 00 00 F9 13 1D"), 1000))
                Assert.True(Sent("04 AE DA 00 00 F9 13 1D"))
                screen.Button_phase.PerformClick()
                ' The phase calibration frame uses &H5A &HCB with zero data.
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("04 5A CB 00 00 00 67 B6"), 1000))
            End Sub, unlocked:=True)
    End Sub

    <Fact>
    Public Sub JP23V3CalibratesPowerFactorAndInitialises()
        Open(Of AG4C_harmonic_V3)(5,
            Sub(screen)
                Shows(screen.TextBox_PFB, "0.504")
                screen.Button1.PerformClick()
                ' The same debug write as on V1 (&H55AA to register &H4E), here on address 5.
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("05 06 00 4E 55 AA 57 76"), 1000))
                screen.RadioButton_PFB.Checked = True
                screen.Button_hand_cal.PerformClick()
                ' 504 Mod 256 = 248 = &HF8 for the PF reading 0.504.
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("05 AE CD 00 00 F8 D6 B8"), 1000))
                Assert.True(Sent("05 AE CD 00 00 F8 D6 B8"))
                ' Initialise asks first (answered Yes), then sends its frame five times.
                Dim before As Integer = Count("05 AE DC 00 00 00 D2 06")
                screen.Button_init.PerformClick()
                Assert.True(Ui.WaitFor(Function() Count("05 AE DC 00 00 00 D2 06") = before + 5, 1000))
                Assert.Equal("产品初始化，初始化后产品将需要重新调试", Ui.Messages.Last())
            End Sub, unlocked:=True)
    End Sub

    <Fact>
    Public Sub JP23V1SaysWhenTheEnergyClearIsNotSent()
        Open(Of AG4C_harmonic)(3,
            Sub(screen)
                screen.Button1.PerformClick()
                Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("03 06 00 4E 55 AA 57 10"), 1000))
                ' The port is gone (an adapter pulled out): the clear is not written, and a message says so.
                screen.SerialPort1.Close()
                ' Baseline: the question, and then a message that the clear was not sent, make two
                ' more messages.
                Dim before As Integer = Ui.Messages.Count
                screen.Button_energy.PerformClick()
                Assert.True(Ui.WaitFor(Function() Ui.Messages.Count = before + 2, 1000), String.Join(" | ", Ui.Messages))
                ' The first new message is the question, so the failure message comes after it.
                Assert.Equal("您确定要清零吗", Ui.Messages(before))
            End Sub, unlocked:=True)
    End Sub

    <Fact>
    Public Sub JP23V2ShowsNoCircuitOneReplyAfterATabSwitch()
        Open(Of AG4C_harmonic_V2)(4,
            Sub(screen)
                Shows(screen.TextBox_VA, "220.40")
                ' Each tab is chosen right after a circuit-one poll goes out, before its reply is read.
                Dim poll As String = "04 03 00 60 00 2D 85 9C"
                ' Waiting for the exact poll count to rise catches the moment just after a
                ' circuit-one poll has gone out.
                Dim polls As Integer = Count(poll)
                Assert.True(Ui.WaitFor(Function() Count(poll) > polls, 2000))
                screen.TabControl1.SelectedIndex = 2
                ' If the circuit-one reply in flight were parsed as harmonics, har2 would show
                ' 264.00, the alarm voltage of circuit one.
                Assert.False(Ui.WaitFor(Function() screen.TextBox_har2.Text = "264.00", 1000), "the circuit-one reply is shown as harmonics")
                ' The harmonics tab must then show its own readings.
                Shows(screen.TextBox_haraii, "3.04", screen.TextBox_har2, "0.30")

                screen.TabControl1.SelectedIndex = 0
                polls = Count(poll)
                Assert.True(Ui.WaitFor(Function() Count(poll) > polls, 2000))
                screen.TabControl1.SelectedIndex = 1
                ' The same check for tab 1, where 314.56 is what VA2 would show if the circuit-one
                ' reply were read as circuit two.
                Assert.False(Ui.WaitFor(Function() screen.TextBox_VA2.Text = "314.56", 1000), "the circuit-one reply is shown as circuit two")
                Shows(screen.TextBox_VA2, "230.40")
            End Sub)
    End Sub
End Class
