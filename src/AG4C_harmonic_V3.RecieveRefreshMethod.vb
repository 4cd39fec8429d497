Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    '***************************************************************************************
    '此子程序为串口专用业务逻辑
    '***************************************************************************************

    ''' <summary>
    ''' Serial接收到数据的调用函数
    ''' </summary>
    ''' <param name="str"></param>
    ''' <remarks></remarks>
    Public Sub RecieveRefreshMethod(ByVal str As String)
        '***************************************************************************************
        '此函数是Serial接收到数据的调用函数
        '***************************************************************************************
        ShowRecieveData(str)

    End Sub

End Class
