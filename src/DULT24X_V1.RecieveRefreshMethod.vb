' Gives this Windows Forms form a public method that passes its string argument straight to
' ShowRecieveData.
Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
