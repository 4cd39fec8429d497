''' <summary>frmcomm's address search against the device stand-in, through its own buttons and timer.</summary>
Public Class SearchTests
    <Fact>
    Public Sub SearchListsEveryModuleInRange()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Dim comm As frmcomm = Ui.Forms.frmcomm
                   comm.Show()
                   comm.LinkLabel_COM.Text = Ui.PortName
                   comm.TextBox1.Text = "3"
                   comm.TextBox2.Text = "6"
                   Ui.Answer = DialogResult.Yes
                   comm.start_find.PerformClick()
                   Assert.True(Ui.WaitFor(Function() comm.IsDisposed, 6000), "the search did not end")
                   Assert.Equal("搜索完毕，是否关闭搜索", Ui.Messages.Single())
                   Dim rows = Ui.Forms.frmmain.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join(",", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))).ToArray()
                   Assert.Equal({"3,JP23,V1.0,250,5,3,3", "4,JP23,V2.0,250,5,3,3", "5,JP23,V3.0,250,5,3,3", "6,JP12,V1.0,250,5,12,12"}, rows)
                   Assert.Contains(Ui.Device.Requests, Function(r) r.StartsWith("06 03 00 4B 00 12 "))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchOverEmptyRangeSaysNothingFound()
        Ui.Run(Sub()
                   Ui.Find(1)
                   Dim comm As frmcomm = Ui.Forms.frmcomm
                   comm.Show()
                   comm.LinkLabel_COM.Text = Ui.PortName
                   comm.TextBox1.Text = "60"
                   comm.TextBox2.Text = "61"
                   Ui.Messages.Clear()
                   comm.start_find.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Ui.Messages.Count > 0, 4000))
                   Assert.Equal("没有搜索到产品地址，请检查产品", Ui.Messages.Single())
                   Assert.Equal(0, Ui.Forms.frmmain.ListView1.Items.Count)
                   comm.Close()
               End Sub)
    End Sub
End Class
