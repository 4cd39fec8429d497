' Forwards each received string unchanged to ShowRecieveData, with no processing of its own.
Partial Class AG4C_harmonic
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)

        ShowRecieveData(str) '在此显示接收的发送板数据

    End Sub

End Class
