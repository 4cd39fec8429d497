' Public entry point that hands a received string to this form's ShowRecieveData.
Partial Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowRecieveData(str)
    End Sub
End Class
