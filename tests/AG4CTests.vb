''' <summary>The AG4C screen (model HP03, address 1 of the stand-in), opened from a search as the program opens it.</summary>
Public Class AG4CTests
    ''' <summary>
    ''' The screen fills its fields from its own polls, so the first reading is awaited; each
    ''' expected text is a device register value after the screen's scaling and formatting.
    ''' </summary>
    <Fact>
    Public Sub ReadingsFollowTheDeviceRegisters()
        Ui.Run(Sub()
                   Ui.Find(1)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, AG4C)
                                ' Ranges 250 V / 5 A come from the selected row.
                                Assert.Equal("250", screen.TextBox_vrange.Text)
                                Assert.Equal("5", screen.TextBox_irange.Text)
                                ' VA gets up to 3 s. The other fields are then compared at once,
                                ' so the test expects them to be filled together with VA.
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_VA.Text = "220.00", 3000), "no reading shown")
                                Assert.Equal({"220.00", "220.30", "219.70", "1.5000", "1.5050", "1.4950"},
                                             {screen.TextBox_VA.Text, screen.TextBox_VB.Text, screen.TextBox_VC.Text, screen.TextBox_IA.Text, screen.TextBox_IB.Text, screen.TextBox_IC.Text})
                                Assert.Equal({"286.0", "287.5", "284.0", "165.0", "164.5", "-164.0", "330.0", "331.5", "328.5", "0.867", "0.867", "0.865"},
                                             {screen.TextBox_PA.Text, screen.TextBox_PB.Text, screen.TextBox_PC.Text, screen.TextBox_QA.Text, screen.TextBox_QB.Text, screen.TextBox_QC.Text,
                                              screen.TextBox_SA.Text, screen.TextBox_SB.Text, screen.TextBox_SC.Text, screen.TextBox_PFA.Text, screen.TextBox_PFB.Text, screen.TextBox_PFC.Text})
                                Assert.Equal({"858", "165", "990", "0.867", "50.00", "1234.5", "712.8", "3.6", "1.2"},
                                             {screen.TextBox_P.Text, screen.TextBox_Q.Text, screen.TextBox_S.Text, screen.TextBox_PF.Text, screen.TextBox_F.Text,
                                              screen.TextBox_FKWH.Text, screen.TextBox_FKVAH.Text, screen.TextBox_NKWH.Text, screen.TextBox_NKVAH.Text})
                                ' Address 01, function 03, 0x1F = 31 registers from register 0,
                                ' then the CRC with its low byte first (04 02). The device answers
                                ' this with byte count 0x3E = 62 and 31 two-byte values.
                                Assert.Contains("01 03 00 00 00 1F 04 02", Ui.Device.Requests)
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub DebugModeSendsManualCalibrationAndShowsTheEcho()
        Ui.Run(Sub()
                   Ui.Find(1)
                   ' flay_clat_static is a shared flag. It is cleared before the screen opens and
                   ' set back in Finally, so later tests see True even when an assertion throws.
                   ' The AGC44 and YX0024 tests assert that Button1 is visible while it is False.
                   flay_clat_static = False
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, AG4C)
                                    screen.Button1.PerformClick()
                                    Assert.Equal("产品读数", screen.Button1.Text)
                                    Assert.False(screen.Timer1.Enabled)
                                    ' Function 6 writes 0x1234 to register 0xCE. The device echoes
                                    ' the first six bytes with a CRC over those same bytes, so the
                                    ' reply is byte for byte the request, and the text matches
                                    ' whichever of the two the screen prints.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("01 06 00 CE 12 34 E5 42"), 2000), "password echo not shown")
                                    screen.RadioButton_IB.Checked = True
                                    screen.Button_hand_cal.PerformClick()
                                    ' Function 0x5A falls to the device's default case, which
                                    ' echoes an eight-byte frame unchanged. The next assertion
                                    ' proves the frame reached the line and was not only shown on
                                    ' screen.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("01 5A C4 00 00 00 64 F7"), 2000), "calibration echo not shown")
                                    Assert.Contains("01 5A C4 00 00 00 64 F7", Ui.Device.Requests)
                                End Sub)
                   Finally
                       flay_clat_static = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CurrentClearInReadingModeLetsPollingResume()
        Ui.Run(Sub()
                   Ui.Find(1)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, AG4C)
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_VA.Text = "220.00", 3000), "no reading shown")
                                screen.Button_eng_cls.PerformClick()
                                ' The write of 0 to register 0x80 is looked for in the request
                                ' log, with a 1 s limit.
                                Assert.True(Ui.WaitFor(Function() Ui.Device.Requests.Contains("01 06 00 80 00 00 88 22"), 1000), "no write to register 80H")
                                ' The count is read only after the write, so a later rise means
                                ' replies came in after the clear, that is, polling started again.
                                Dim received As Integer = CInt(screen.TextBox_receive_count.Text)
                                Assert.True(Ui.WaitFor(Function() CInt(screen.TextBox_receive_count.Text) > received, 3000), "polling did not resume")
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZeroMaskCancelledInReadingModeLetsPollingResume()
        Ui.Run(Sub()
                   Ui.Find(1)
                   Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                            Sub(form)
                                Dim screen = DirectCast(form, AG4C)
                                Assert.True(Ui.WaitFor(Function() screen.TextBox_VA.Text = "220.00", 3000), "no reading shown")
                                ' The answer is staged before the click because PerformClick
                                ' raises Click synchronously, so any prompt the click opens must
                                ' find its answer ready. Nothing stands for a cancelled box.
                                Ui.AnswerInputBox(Nothing)
                                screen.Button_CUT_ZERO.PerformClick()
                                ' The count is taken after the click has returned, so only polls
                                ' made after the cancelled prompt can raise it.
                                Dim received As Integer = CInt(screen.TextBox_receive_count.Text)
                                Assert.True(Ui.WaitFor(Function() CInt(screen.TextBox_receive_count.Text) > received, 3000), "polling did not resume")
                            End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhaseCalibrationIsSentOnlyAtPowerFactorHalf()
        Ui.Run(Sub()
                   Ui.Find(1)
                   flay_clat_static = False
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(),
                                Sub(form)
                                    Dim screen = DirectCast(form, AG4C)
                                    ' Register 14 is PF_ALL: first 0.867, where phase calibration is refused.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBox_PF.Text = "0.867", 3000), "no reading shown")
                                    ' This click enters debug mode, as in the calibration test,
                                    ' where Button1 then reads 产品读数 and Timer1 is off.
                                    screen.Button1.PerformClick()
                                    ' The list is emptied so that Single() below sees only what
                                    ' Button_phase shows.
                                    Ui.Messages.Clear()
                                    screen.Button_phase.PerformClick()
                                    ' Single() fails if the click showed no message or more than
                                    ' one.
                                    Assert.Equal("请确保相位校准在60°,0.5L", Ui.Messages.Single())
                                    ' Idle gives a wrongly sent frame 200 ms to reach the device's
                                    ' log before the check.
                                    Ui.Idle(200)
                                    SyncLock Ui.Device.Requests
                                        ' The device's serving thread appends to Requests under
                                        ' SyncLock on the same list. Holding that lock while
                                        ' scanning keeps the list from changing mid-enumeration.
                                        Assert.DoesNotContain(Ui.Device.Requests, Function(r) r.StartsWith("01 CE CB "))
                                    End SyncLock

                                    ' Back to readings at PF 0.5, then again into debug mode.
                                    Ui.Device.Registers(1)(14) = 5000
                                    screen.Button1.PerformClick()
                                    ' 5000 / 10000 shown to three places is 0.500. The click
                                    ' before this returned to readings, so polls fetch the changed
                                    ' register.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBox_PF.Text = "0.500", 2000))
                                    screen.Button1.PerformClick()
                                    screen.Button_phase.PerformClick()
                                    ' Only the six echoed bytes are matched. The device appends a
                                    ' CRC computed over those six bytes, which need not equal the
                                    ' CRC the screen sent.
                                    Assert.True(Ui.WaitFor(Function() screen.TextBoxRecieve.Text.Contains("01 CE CB 00 00 00 "), 1000), "calibration echo not shown")
                                End Sub)
                   Finally
                       flay_clat_static = True
                       ' 8667 shows as 0.867 again (0.8667 to three places), the value the other
                       ' AG4C tests wait for.
                       Ui.Device.Registers(1)(14) = 8667
                   End Try
               End Sub)
    End Sub
End Class
