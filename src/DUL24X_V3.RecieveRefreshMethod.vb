' Forwards its string argument unchanged to ShowRecieveData, giving this Windows Forms form a
' public entry point for it.
Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub

End Class
