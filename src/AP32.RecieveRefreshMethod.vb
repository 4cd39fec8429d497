' Forwards a string unchanged to ShowRecieveData on this AP32 form.
Imports System.IO.Ports
Partial Public Class AP32
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub

End Class
