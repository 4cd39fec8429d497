' Passes the string given to RecieveRefreshMethod unchanged to this form's ShowRecieveData.
Partial Public Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        Call ShowRecieveData(str)
    End Sub

End Class
