Partial Class AG4C
    Private Sub InitializeComponent()
    End Sub
End Class
