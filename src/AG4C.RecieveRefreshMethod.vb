' Form method that passes its string argument unchanged to ShowRecieveData.
Partial Public Class AG4C
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
