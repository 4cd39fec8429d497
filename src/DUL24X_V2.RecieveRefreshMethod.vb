' Public entry point that hands the given string unchanged to ShowRecieveData on this form.
Partial Public Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
