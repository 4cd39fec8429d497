' Gives the form a public method that passes incoming text straight to ShowRecieveData.
Partial Public Class AGC44
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(str As String)
        ShowRecieveData(str)
    End Sub

End Class
