' Forwards each received string unchanged to ShowRecieveData; no parsing or checks happen here.
Partial Public Class ZP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 接收后执行刷新方法，每个功能窗体必须要有这个方法
    ''' </summary>
    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
