''' <summary>
''' The main window's own jobs: the selected row opens its model's screen, 设置 (set_produce)
''' changes a module's address/baud/stop bits, the empty selection, and 帮助→关于.
''' </summary>
Public Class MainWindowTests
    ''' <summary>Searches first..last through frmcomm's own controls and closes it at the end.</summary>
    Private Shared Sub Search(ByVal first As Integer, ByVal last As Integer)
        ' Closing only when not already disposed lets this helper follow both outcomes of a
        ' search: frmcomm has closed itself, or it is still open.
        Dim comm As frmcomm = Ui.Search(first, last)
        If Not comm.IsDisposed Then comm.Close()
        ' Messages is cleared so that the caller's later message assertions see only prompts
        ' raised after the search.
        Ui.Messages.Clear()
    End Sub

    <Fact>
    Public Sub SelectedRowOpensTheScreenOfItsVersionAndSuffix()
        Ui.Run(Sub()
                   ' JP23 V1.0, V2.0, V3.0: the search ends on V3.0; the V2.0 row opens AG4C_harmonic_V2.
                   Search(3, 5)
                   ' The search over 3..5 leaves the rows for addresses 3, 4 and 5, so Items(1) is
                   ' the JP23 V2.0 module at address 4.
                   Dim list As ListView = Ui.Forms.frmmain.ListView1
                   ' The selection is cleared first so the chosen row is the only selected one,
                   ' whatever the search left selected.
                   list.SelectedItems.Clear()
                   list.Items(1).Selected = True
                   ' polls marks how many requests existed before the click, so the wait below
                   ' looks only at frames sent after the screen opened.
                   Dim polls As Integer = Ui.Device.Requests.Count
                   ' A new request starting with 04 proves the opened screen polls the selected
                   ' row's address, not the last address the search reached (5).
                   Dim shown As Form = Ui.Modal(Sub() Ui.Forms.frmmain.ToolStripButton4.PerformClick(),
                                                Sub(form) Assert.True(Ui.WaitFor(Function() Ui.Device.Requests.Skip(polls).Any(Function(r) r.StartsWith("04 ")), 3000)))
                   Assert.IsType(Of AG4C_harmonic_V2)(shown)

                   ' ZI08 V1.0, ZH08, ZI08 V2.0: the search ends on V2.0; the V1.0 row opens DUL24X_V2 (配置→显示).
                   Search(16, 18)
                   list.SelectedItems.Clear()
                   list.Items(0).Selected = True
                   ' This time the screen is opened from the 演示 menu item rather than toolbar
                   ' button 4; Items(0) is the ZI08 V1.0 row at address 16.
                   shown = Ui.Modal(Sub() Ui.Forms.frmmain.演示ToolStripMenuItem.PerformClick(), Sub(form) Assert.IsType(Of DUL24X_V2)(form))
                   Assert.NotNull(shown)

                   ' AJ32 with suffix 10, then another AJ32: the first row still opens AP32.
                   Search(11, 12)
                   list.SelectedItems.Clear()
                   list.Items(0).Selected = True
                   ' receive_produce_name is called directly on the selected first row; that row
                   ' is the AJ32 with suffix 10 and must give AP32 even though a second AJ32 row
                   ' follows it.
                   shown = Ui.Modal(Sub() Ui.Forms.frmmain.receive_produce_name(), Sub(form) Assert.IsType(Of AP32)(form))
                   Assert.NotNull(shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsWriteAddressBaudAndStopBits()
        Ui.Run(Sub()
                   ' Module 14 is the one whose settings are rewritten; the screen is expected to
                   ' open with 14 in ComboBox_addr.
                   Ui.Find(14)
                   Ui.Messages.Clear()
                   ' The port as frmcomm leaves it after choosing two stop bits.
                   com_stopbit = 2
                   ' saved holds registers &H50 to &H52 (80 to 82) of module 14, the three words
                   ' the write replaces, so Finally can restore them.
                   Dim saved() As Integer = Ui.Device.Registers(14).Skip(&H50).Take(3).ToArray()
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.ToolStripButton2.PerformClick(),
                                Sub(form)
                                    Dim screen = DirectCast(form, set_produce)
                                    Assert.Equal("14", screen.ComboBox_addr.Text)
                                    Assert.Equal("2", screen.ComboBox_stopbit.Text)
                                    ' flay_clat_static is left as the other tests restore it
                                    ' (True); SettingsWriteTheModelAfterThePassword clears it
                                    ' before it uses this button.
                                    Assert.False(screen.Button_protuce.Enabled)
                                    ' Index 29 is expected to select address 30 and index 7 the
                                    ' 19200 entry, as the register check {30, 7, 3} below
                                    ' confirms.
                                    screen.ComboBox_addr.SelectedIndex = 29
                                    screen.ComboBox_baud.SelectedIndex = 7
                                    screen.Button_addr_baud.PerformClick()
                                    ' The screen's disappearance within 3000 ms is the sign that
                                    ' the write finished and the success prompt was answered.
                                    Assert.True(Ui.WaitFor(Function() Not screen.Visible, 3000), "no confirmation")
                                End Sub)
                       ' Order matters: the confirmation comes before the write and the success
                       ' prompt after its reply.
                       Assert.Equal({"您确定要修改上面参数吗！", "产品修改参数成功！,是否关闭设置"}, Ui.Messages)
                       ' Address 30, baud index 7 (19200), code 3 (no parity, two stop bits).
                       Assert.Equal({30, 7, 3}, Ui.Device.Registers(30).Skip(&H50).Take(3))
                       ' The main list is expected empty after the change, so no row for the old
                       ' address 14 remains before a new search.
                       Assert.Equal(0, Ui.Forms.frmmain.ListView1.Items.Count)
                       ' A new search finds the module at 30 and no longer at 14.
                       Ui.Find(30)
                       Assert.Equal("ZU04", Ui.Forms.frmmain.ListView1.Items(0).SubItems(1).Text)
                       ' Searching only address 14 must now list nothing, which shows the module
                       ' left its old address.
                       Search(14, 14)
                       Assert.Equal(0, Ui.Forms.frmmain.ListView1.Items.Count)
                   Finally
                       ' Order matters: Array.Copy writes into whatever table is stored under key
                       ' 14, so a table that moved to 30 must go back first; if the write never
                       ' happened, only the copy runs.
                       If Ui.Device.Registers.ContainsKey(30) Then
                           Ui.Device.Registers(14) = Ui.Device.Registers(30)
                           Ui.Device.Registers.Remove(30)
                       End If
                       Array.Copy(saved, 0, Ui.Device.Registers(14), &H50, 3)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsOfASilentModuleAt247ReportFailure()
        Ui.Run(Sub()
                   Ui.Find(14)
                   Ui.Messages.Clear()
                   ' A module selected at the last address, 247; the stand-in serves none there.
                   select_addr_value = 247
                   Ui.Modal(Sub() Ui.Forms.frmmain.ToolStripButton2.PerformClick(),
                            Sub(form)
                                Dim screen = DirectCast(form, set_produce)
                                Assert.Equal("247", screen.ComboBox_addr.Text)
                                screen.Button_addr_baud.PerformClick()
                                ' Two messages are the confirmation and the outcome; the wait is
                                ' 4000 ms because the outcome comes only after the unanswered
                                ' request.
                                Assert.True(Ui.WaitFor(Function() Ui.Messages.Count = 2, 4000))
                            End Sub)
                   Assert.Equal({"您确定要修改上面参数吗！", "产品修改参数失败！,请重新设置"}, Ui.Messages)
                   ' Decoded: F7 is 247, 10 is function 16 (write multiple registers), 00 50 is
                   ' the start register, 00 03 the count, and 06 the byte count; the data words
                   ' are 00F7, 0006 and 0000. The CRC is left unchecked by StartsWith.
                   Assert.StartsWith("F7 10 00 50 00 03 06 00 F7 00 06 00 00 ", Ui.Device.Requests.Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsWriteTheModelAfterThePassword()
        Ui.Run(Sub()
                   Ui.Find(14)
                   Ui.Messages.Clear()
                   ' The lock is cleared so Button_protuce can be used; Finally sets it back to
                   ' True.
                   flay_clat_static = False
                   Dim table() As Integer = Ui.Device.Registers(14)
                   ' Register 9 receives the password write, and &H55/&H56 hold the model as two
                   ' ASCII characters per register; all three are restored in Finally.
                   Dim saved() As Integer = {table(9), table(&H55), table(&H56)}
                   Try
                       Ui.Modal(Sub() Ui.Forms.frmmain.ToolStripButton2.PerformClick(),
                                Sub(form)
                                    Dim screen = DirectCast(form, set_produce)
                                    ' Tab 2 is the model tab; RadioButton_4 starts checked to
                                    ' match the module's present model, ZU04.
                                    screen.TabControl1.SelectedIndex = 2
                                    Assert.True(screen.RadioButton_4.Checked)
                                    screen.RadioButton_8.Checked = True
                                    screen.Button_protuce.PerformClick()
                                    Assert.True(Ui.WaitFor(Function() Not screen.Visible, 3000), "no confirmation")
                                End Sub)
                       ' The password reply is taken silently; the model write's reply asks to close.
                       Assert.Equal({"您确定要修改产品型号吗！", "产品修改参数成功！,是否关闭设置"}, Ui.Messages)
                       ' Joining with "|" lets Contains match a substring across all frames, which
                       ' skips the CRC. 0E 06 00 09 12 34 writes 0x1234 to register 9 of module
                       ' 14. Next, register &H55 must be 90*256+85 = 23125 ("ZU") and &H56 must be
                       ' 48*256+56 = 12344 ("08"), high byte first.
                       Assert.Contains("0E 06 00 09 12 34 ", String.Join("|", Ui.Device.Requests))
                       ' ZU04 becomes ZU08.
                       Assert.Equal({AscW("Z"c) * 256 + AscW("U"c), AscW("0"c) * 256 + AscW("8"c)}, table.Skip(&H55).Take(2))
                   Finally
                       ' The lock and the three words are restored even on failure, so later tests
                       ' still find ZU04 at 14.
                       flay_clat_static = True
                       table(9) = saved(0)
                       table(&H55) = saved(1)
                       table(&H56) = saved(2)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSecondTabWithAMissingPortRaisesNothing()
        Ui.Run(Sub()
                   Ui.Find(14)
                   Ui.Messages.Clear()
                   Ui.Modal(Sub() Ui.Forms.frmmain.ToolStripButton2.PerformClick(),
                            Sub(form)
                                Dim screen = DirectCast(form, set_produce)
                                ' The port named in the port dialog is gone (a USB adapter pulled out).
                                com_partname = Ui.PortName & "-missing"
                                Dim sent As Integer = Ui.Device.Requests.Count
                                ' Switching to tab 1 must succeed (checked next) without sending
                                ' anything; the unchanged request count shows no frame went out.
                                screen.TabControl1.SelectedIndex = 1
                                Assert.Equal(1, screen.TabControl1.SelectedIndex)
                                Assert.Equal(sent, Ui.Device.Requests.Count)
                            End Sub)
                   ' No message box may appear either; the failed port is passed over without any
                   ' prompt.
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub NothingSelectedOpensNoScreenAndSettingsAskToSearch()
        Ui.Run(Sub()
                   ' The range 60..61 holds no module, so the list is left empty (as
                   ' SearchOverEmptyRangeSaysNothingFound checks).
                   Search(60, 61)
                   Assert.Equal(0, Ui.Forms.frmmain.ListView1.Items.Count)
                   ' Null means toolbar button 4 opened nothing; the body closes any form that did
                   ' appear, so that form cannot stay open.
                   Assert.Null(Ui.Modal(Sub() Ui.Forms.frmmain.ToolStripButton4.PerformClick(), Sub(form) form.Close()))
                   ' With nothing selected, no prompt is shown for the screen either.
                   Assert.Empty(Ui.Messages)

                   ' 配置→搜索 opens set_produce too; Yes closes it and opens the port dialog.
                   Dim shown As Form = Ui.Modal(Sub() Ui.Forms.frmmain.搜索ToolStripMenuItem.PerformClick(), Sub(form) Assert.IsType(Of frmcomm)(form))
                   Assert.NotNull(shown)
                   ' The single prompt is the one that says no product is selected; answering it
                   ' leads on to frmcomm, as the type check above requires.
                   Assert.Equal({"您还没有选中产品，是否关闭产品设置！"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Ui.Run(Sub()
                   ' The program is started without a search; the About box needs no module.
                   Ui.StartProgram()
                   Dim shown As Form = Ui.Modal(Sub() Ui.Forms.frmmain.关于ToolStripMenuItem.PerformClick(),
                                                Sub(form)
                                                    Dim about = DirectCast(form, AboutBox1)
                                                    ' The title must be "关于 " followed by the product
                                                    ' label, and the version label must begin with "版本
                                                    ' ".
                                                    Assert.Equal("关于 " & about.LabelProductName.Text, about.Text)
                                                    Assert.StartsWith("版本 ", about.LabelVersion.Text)
                                                End Sub)
                   Assert.IsType(Of AboutBox1)(shown)
               End Sub)
    End Sub
End Class
