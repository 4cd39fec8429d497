''' <summary>frmcomm's address search against the device stand-in, through its own buttons and timer.</summary>
Public Class SearchTests
    <Fact>
    Public Sub SearchListsEveryModuleInRange()
        Ui.Run(Sub()
                   ' Search(3, 6) returns the frmcomm it drove, so the next line can check it
                   ' closed at the end.
                   Dim comm As frmcomm = Ui.Search(3, 6)
                   ' Disposed means the search ran to its end and closed frmcomm after the
                   ' completion prompt.
                   Assert.True(comm.IsDisposed, "the search did not end")
                   Assert.Equal("搜索完毕，是否关闭搜索", Ui.Messages.Single())
                   ' Each row becomes its subitem texts joined by commas, in column order, so the
                   ' whole row is compared at once.
                   Dim rows = Ui.Forms.frmmain.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join(",", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))).ToArray()
                   ' Address 6 is a JP12 and differs from the JP23 rows in the sixth and seventh
                   ' fields (12 instead of 3).
                   Assert.Equal({"3,JP23,V1.0,250,5,3,3,10000", "4,JP23,V2.0,250,5,3,3,10000", "5,JP23,V3.0,250,5,3,3,10000", "6,JP12,V1.0,250,5,12,12,10000"}, rows)
                   ' The search's read for address 6 asks for 0x12 (18) registers starting at 0x4B
                   ' (75); the CRC is not compared.
                   Assert.Contains(Ui.Device.Requests, Function(r) r.StartsWith("06 03 00 4B 00 12 "))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchOverEmptyRangeSaysNothingFound()
        Ui.Run(Sub()
                   ' A module is found first so the list holds a row, which the empty search must
                   ' then clear.
                   Ui.Find(1)
                   Dim comm As frmcomm = Ui.Search(60, 61)
                   Assert.Equal("没有搜索到产品地址，请检查产品", Ui.Messages.Single())
                   Assert.Equal(0, Ui.Forms.frmmain.ListView1.Items.Count)
                   ' After a search that finds nothing, frmcomm stays open, so the test closes it.
                   comm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExceptionReplyDoesNotCostTheNextModule()
        Ui.Run(Sub()
                   ' Address 3 answers the search with an exception reply (03 83 02 and its CRC) instead of
                   ' its registers; address 4 answers as usual.
                   Dim table() As Integer = Ui.Device.Registers(3)
                   Ui.Device.Registers.Remove(3)
                   ' 0x83 is function 3 with the exception bit 0x80 set, and 02 is the exception
                   ' code; the last two bytes are filled with the CRC.
                   Dim reply() As Byte = {3, &H83, 2, 0, 0}
                   Dim crc As Integer = CRC16(reply, 2)
                   ' The CRC goes low byte first, then high byte, as Modbus RTU orders it.
                   reply(3) = crc Mod 256
                   reply(4) = crc \ 256
                   ' seen marks where this test's requests begin, so an earlier request to address
                   ' 3 cannot trigger the reply.
                   Dim seen As Integer = Ui.Device.Requests.Count
                   ' A WinForms timer ticks on the UI thread every 20 ms and waits for the
                   ' search's request to address 3.
                   Dim clock As New System.Windows.Forms.Timer With {.Interval = 20}
                   AddHandler clock.Tick, Sub()
                                              SyncLock Ui.Device.Requests
                                                  If Not Ui.Device.Requests.Skip(seen).Any(Function(r) r.StartsWith("03 03 00 4B 00 12 ")) Then Return
                                              End SyncLock
                                              ' The timer is stopped before writing, so the
                                              ' exception reply goes out only once.
                                              clock.Stop()
                                              ' The stand-in's own end of the line (a second open of it is refused as a sharing violation).
                                              Dim line As FileStream = CType(GetType(ModbusDevice).GetField("stream", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Ui.Device), FileStream)
                                              line.Write(reply, 0, reply.Length)
                                              line.Flush()
                                          End Sub
                   clock.Start()
                   Try
                       Dim comm As frmcomm = Ui.Search(3, 4)
                       If Not comm.IsDisposed Then comm.Close()
                       Assert.Equal("搜索完毕，是否关闭搜索", Ui.Messages.Single())
                       ' Only address 4 may be listed; the exception reply must neither add a row
                       ' for 3 nor use up 4's turn.
                       Assert.Equal({"4"}, Ui.Forms.frmmain.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) r.Text).ToArray())
                   Finally
                       ' The timer is disposed and module 3's table restored, even if the search
                       ' fails.
                       clock.Dispose()
                       Ui.Device.Registers(3) = table
                   End Try
               End Sub)
    End Sub
End Class
