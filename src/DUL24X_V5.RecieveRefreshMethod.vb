' Public method forwards its string argument unchanged to ShowRecieveData on this form.
Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
