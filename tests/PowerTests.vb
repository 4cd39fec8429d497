''' <summary>
''' The power transmitter screens AP32, AJ3220 and AP4B, opened as the program does (search → row →
''' receive_produce_name), against the stand-in's modules 10 to 13.
''' </summary>
Public Class PowerTests
    <Fact>
    Public Sub Ap32ShowsReadingsFromItsRegisters()
        Open(10, False, Sub(form)
                            Dim screen = Assert.IsType(Of AP32)(form)
                            screen.TextBox_vrange.Text = "250"
                            ' Both ranges go in before the wait. 7999 * 3 = 23997, times 250 * 5 =
                            ' 29,996,250, divided by 10000 = 2999.625, which is shown as "3000".
                            screen.TextBox_irange.Text = "5"
                            ' Total S is register 30: 7999 * 3 * 250 * 5 / 10000.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_S.Text = "3000", 3000), "S = " & screen.TextBox_S.Text)
                            Assert.Equal({"249.50", "4.0000", "2597", "1500", "0.866", "50.00", "499.0", "998.0", "428.7"},
                                         {screen.TextBox_VA.Text, screen.TextBox_IA.Text, screen.TextBox_P.Text, screen.TextBox_Q.Text, screen.TextBox_PF.Text,
                                          screen.TextBox_F.Text, screen.TextBox_QA.Text, screen.TextBox_SA.Text, screen.TextBox_FKWH.Text})
                            ' 0A is address 10, 03 reads holding registers, 00 00 is the start and
                            ' 00 1F asks for 31 registers; Sent also matches the CRC 05 79.
                            Assert.True(Sent("0A 03 00 00 00 1F 05 79"))

                            ' Dynamic display blanks the boxes on each tick until the reply fills them again.
                            screen.RadioButton_dt.Checked = True
                            ' Each wait is only 1000 ms, so the blank-then-refill cycle must
                            ' repeat at least that often.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_S.Text = "", 1000))
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_S.Text = "3000", 1000))
                        End Sub)
    End Sub

    <Fact>
    Public Sub Aj32WithSuffix10OpensAp32AndCalibratesZeroBehindTheLock()
        ' Module 11 is opened unlocked, so Button1 is kept on the screen.
        Open(11, True, Sub(form)
                           Dim screen = Assert.IsType(Of AP32)(form)
                           ' Button1 writes 0x1234 (function 06) to register &HCE of module 11
                           ' (0B); the same frame must come back in TextBoxRecieve, because a
                           ' single-register write is answered with an echo.
                           screen.Button1.PerformClick()
                           Assert.True(Sent("0B 06 00 CE 12 34 E5 E8"))
                           Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("0B 06 00 CE 12 34 E5 E8"), 1000))
                           screen.Button_zero.PerformClick()
                           ' Zeroing uses function code 5A with C0 as its first data byte; the
                           ' reply must show in TextBoxRecieve and the request must be sent
                           ' exactly.
                           Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("0B 5A C0 00 00 00 65 6D"), 1000))
                           Assert.True(Sent("0B 5A C0 00 00 00 65 6D"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub Aj3220ShowsReadingsFromItsRegisters()
        Open(12, False, Sub(form)
                            ' Suffix "20": the fixed hidden ranges 100 V and 10 A scale the readings.
                            Dim screen = Assert.IsType(Of AJ3220)(form)
                            ' There are no range boxes here; the value 1502 comes from the fixed
                            ' ranges alone.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_S.Text = "1502", 3000), "S = " & screen.TextBox_S.Text)
                            Assert.Equal({"99.90", "5.010", "1361", "0.906", "49.98", "453.6", "500.5", "175.0"},
                                         {screen.TextBox_VA.Text, screen.TextBox_IA.Text, screen.TextBox_P.Text, screen.TextBox_PF.Text,
                                          screen.TextBox_F.Text, screen.TextBox_PA.Text, screen.TextBox_SA.Text, screen.TextBox_FKWH.Text})
                            ' Same read as for AP32, 31 registers from 0, but sent to 0C (12), so
                            ' the CRC changes to 05 1F.
                            Assert.True(Sent("0C 03 00 00 00 1F 05 1F"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub Aj3220CalibratesOneChannelAndClearsEnergyBehindTheLock()
        ' energy stays Nothing until the body runs, so Finally restores nothing if the screen
        ' never opened.
        Dim energy() As Integer = Nothing
        Try
            Open(12, True, Sub(form)
                               Dim screen = Assert.IsType(Of AJ3220)(form)
                               ' Registers 16 to 23 are the four energy counters, captured before
                               ' the clear below zeroes them.
                               energy = Ui.Device.Registers(12).Skip(16).Take(8).ToArray()
                               screen.Button1.PerformClick()
                               ' Same unlock frame as for module 11 but addressed to 0C, hence the
                               ' different CRC E4 5F.
                               Assert.True(Sent("0C 06 00 CE 12 34 E4 5F"))
                               screen.RadioButton_VA.Checked = True
                               ' With RadioButton_VA checked, manual calibration sends sub-code
                               ' C3; zero used C0 and phase uses CB.
                               screen.Button_hand_cal.PerformClick()
                               Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("0C 5A C3 00 00 00 64 9E"), 1000))
                               Assert.True(Sent("0C 5A C3 00 00 00 64 9E"))

                               ' Energy clear: function 16 writes zeros to the four counters, registers 16 to 23.
                               Ui.Messages.Clear()
                               screen.Button_energy.PerformClick()
                               ' The clear must ask for confirmation exactly once before sending.
                               Assert.Equal("您确定要清零吗", Ui.Messages.Single())
                               ' The reply echoes function 10, start 00 10 (16) and quantity 00
                               ' 08.
                               Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("0C 10 00 10 00 08 C1 17"), 1000))
                               ' The request carries byte count 10 (16) and sixteen zero bytes,
                               ' which is eight registers, then the CRC 43 97.
                               Assert.True(Sent("0C 10 00 10 00 08 10 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 43 97"))
                               Assert.All(Ui.Device.Registers(12).Skip(16).Take(8), Sub(r) Assert.Equal(0, r))
                           End Sub)
        Finally
            ' The counters are put back so later reads of module 12 are unchanged.
            If energy IsNot Nothing Then Array.Copy(energy, 0, Ui.Device.Registers(12), 16, 8)
        End Try
    End Sub

    <Fact>
    Public Sub Ap4bShowsReadingsAndCountsPolls()
        Open(13, False, Sub(form)
                            Dim screen = Assert.IsType(Of AP4B)(form)
                            screen.TextBox_vrange.Text = "250"
                            screen.TextBox_irange.Text = "5"
                            ' Here the ranges 250 and 5 give S = 3751.
                            Assert.True(Ui.WaitFor(Function() screen.TextBox_S.Text = "3751", 3000), "S = " & screen.TextBox_S.Text)
                            Assert.Equal({"249.75", "5.0000", "1875", "3248", "0.500", "50.00", "624.4", "1081.5", "0.500", "25.3", "P", "-1~0~1"},
                                         {screen.TextBox_VA.Text, screen.TextBox_IA.Text, screen.TextBox_P.Text, screen.TextBox_Q.Text, screen.TextBox_PF.Text,
                                          screen.TextBox_F.Text, screen.TextBox_PA.Text, screen.TextBox_QA.Text, screen.TextBox_PFA.Text, screen.TextBox_TEMP.Text,
                                          screen.ComboBox_INPUT_TYPE.Text, screen.ComboBox_INTPUT_RANGE.Text})
                            ' AP4B reads 0x1A (26) registers from 0x0A (10) on address 0D (13), a
                            ' different block from the one AP32 and AJ3220 read.
                            Assert.True(Sent("0D 03 00 0A 00 1A E4 CF"))

                            ' 通讯检验: entering the tab and 清空计数 both restart the counts; polling goes on.
                            screen.TabControl1.SelectedIndex = 2
                            Assert.Equal({"0", "0", "0"}, {screen.TextBox_send_count.Text, screen.TextBox_receive_count.Text, screen.TextBox_error_count.Text})
                            ' A receive count of at least 2 within 2000 ms shows polling goes on
                            ' while this tab is shown.
                            Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 2, 2000))
                            screen.Button_clr_count.PerformClick()
                            Assert.Equal({"0", "0", "0"}, {screen.TextBox_send_count.Text, screen.TextBox_receive_count.Text, screen.TextBox_error_count.Text})
                            ' After 清空计数 counting restarts from zero, so one new reply is enough.
                            Assert.True(Ui.WaitFor(Function() Val(screen.TextBox_receive_count.Text) >= 1, 2000))
                        End Sub)
    End Sub

    <Fact>
    Public Sub Ap4bCalibratesPhaseOnlyAtPowerFactorHalf()
        ' Try/Finally puts register 19 back to 5000 even when an assertion inside the body fails.
        Try
            ' Register 19 is PF_ALL: first 0.866, where phase calibration is refused.
            Open(13, True, Sub(form)
                               Dim screen = Assert.IsType(Of AP4B)(form)
                               ' 8660 is shown as 0.866, register 19 divided by 10000.
                               Ui.Device.Registers(13)(19) = 8660
                               Assert.True(Ui.WaitFor(Function() screen.TextBox_PF.Text = "0.866", 3000))
                               screen.Button1.PerformClick()
                               ' AP4B's unlock writes 0x1234 to register 9, not to &HCE as on
                               ' modules 11 and 12.
                               Assert.True(Sent("0D 06 00 09 12 34 54 73"))
                               ' before counts the requests so far; after 200 ms of idling the
                               ' count must be unchanged, which proves no calibration frame went
                               ' out.
                               Dim before As Integer = Ui.Device.Requests.Count
                               Ui.Messages.Clear()
                               screen.Button_phase.PerformClick()
                               Assert.Equal("请确保相位校准在60°或者0.5L", Ui.Messages.Single())
                               Ui.Idle(200)
                               Assert.Equal(before, Ui.Device.Requests.Count)

                               ' Back to readings at PF 0.5, then again into debug mode.
                               Ui.Device.Registers(13)(19) = 5000
                               ' This first press leaves debug mode so the readings, and the new
                               ' PF of 0.500, are shown again.
                               screen.Button1.PerformClick()
                               Assert.True(Ui.WaitFor(Function() screen.TextBox_PF.Text = "0.500", 2000))
                               ' The second press enters debug mode again, where phase calibration
                               ' is now accepted.
                               screen.Button1.PerformClick()
                               screen.Button_phase.PerformClick()
                               Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("0D 5A CB 00 00 00 67 2F"), 1000))
                               Assert.True(Sent("0D 5A CB 00 00 00 67 2F"))
                           End Sub)
        Finally
            ' The null check keeps Finally from throwing if Ui.Device is Nothing.
            If Ui.Device IsNot Nothing Then Ui.Device.Registers(13)(19) = 5000
        End Try
    End Sub

    <Fact>
    Public Sub Ap32AndAj3220RefusePhaseCalibrationAwayFromPowerFactorHalf()
        ' AP32 (module 10) reads PF 0.866 and AJ3220 (module 12) 0.906: phase calibration is refused on both.
        For Each address As Integer In {10, 12}
            ' ToString("X2") gives uppercase two-digit hex, so the prefix is "0A 5A CB " for 10
            ' and "0C 5A CB " for 12.
            Dim frame As String = address.ToString("X2") & " 5A CB "
            Open(address, True, Sub(form)
                                    ' The two screens are different types, so controls are looked
                                    ' up by name; Find with True searches nested containers, and
                                    ' Single requires exactly one match.
                                    Dim pf As TextBox = DirectCast(form.Controls.Find("TextBox_PF", True).Single(), TextBox)
                                    Assert.True(Ui.WaitFor(Function() pf.Text = If(address = 10, "0.866", "0.906"), 3000), "PF = " & pf.Text)
                                    ' Debug mode is entered without checking the unlock frame;
                                    ' only the refusal matters here.
                                    DirectCast(form.Controls.Find("Button1", True).Single(), Button).PerformClick()
                                    Ui.Messages.Clear()
                                    DirectCast(form.Controls.Find("Button_phase", True).Single(), Button).PerformClick()
                                    Assert.Equal("请确保相位校准在60°或者0.5L", Ui.Messages.Single())
                                    Ui.Idle(200)
                                    ' The same lock as in Sent is held while Requests is
                                    ' enumerated.
                                    SyncLock Ui.Device.Requests
                                        Assert.DoesNotContain(Ui.Device.Requests, Function(r) r.StartsWith(frame))
                                    End SyncLock
                                End Sub)
        Next
    End Sub

    ''' <summary>
    ''' Searches the address and opens its screen from the selected row. unlocked: the test lifts the
    ''' user lock first, as a developer would, so Load keeps Button1 (产品调试、检验).
    ''' </summary>
    Private Shared Sub Open(ByVal address As Integer, ByVal unlocked As Boolean, ByVal body As Action(Of Form))
        Ui.Run(Sub()
                   Ui.Find(address)
                   ' The lock is cleared only for unlocked tests, before the screen loads, so Load
                   ' sees it cleared.
                   If unlocked Then flay_clat_static = False
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(), body)
                   Finally
                       ' flay_clat_static goes back to True even when the body throws, so later
                       ' tests start locked.
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    ''' <summary>Whether the stand-in received exactly this frame.</summary>
    Private Shared Function Sent(ByVal frame As String) As Boolean
        SyncLock Ui.Device.Requests
            ' An exact match, CRC included, unlike the StartsWith and substring checks elsewhere.
            Return Ui.Device.Requests.Contains(frame)
        End SyncLock
    End Function

End Class
