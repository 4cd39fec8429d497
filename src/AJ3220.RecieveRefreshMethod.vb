' Forwards the received string, unchanged, to ShowRecieveData on this form.
Imports System.Timers
Imports System.Math
Partial Public Class AJ3220
    Inherits System.Windows.Forms.Form

    ''刷新接收数据
    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
