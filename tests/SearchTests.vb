''' <summary>frmcomm's address search against the device stand-in, through its own buttons and timer.</summary>
Public Class SearchTests
    <Fact>
    Public Sub SearchListsEveryModuleInRange()
        Ui.Run(Sub()
                   Dim comm As frmcomm = Ui.Search(3, 6)
                   Assert.True(comm.IsDisposed, "the search did not end")
                   Assert.Equal("搜索完毕，是否关闭搜索", Ui.Messages.Single())
                   Dim rows = Ui.Forms.frmmain.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join(",", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))).ToArray()
                   Assert.Equal({"3,JP23,V1.0,250,5,3,3,10000", "4,JP23,V2.0,250,5,3,3,10000", "5,JP23,V3.0,250,5,3,3,10000", "6,JP12,V1.0,250,5,12,12,10000"}, rows)
                   Assert.Contains(Ui.Device.Requests, Function(r) r.StartsWith("06 03 00 4B 00 12 "))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchOverEmptyRangeSaysNothingFound()
        Ui.Run(Sub()
                   Ui.Find(1)
                   Dim comm As frmcomm = Ui.Search(60, 61)
                   Assert.Equal("没有搜索到产品地址，请检查产品", Ui.Messages.Single())
                   Assert.Equal(0, Ui.Forms.frmmain.ListView1.Items.Count)
                   comm.Close()
               End Sub)
    End Sub
End Class
