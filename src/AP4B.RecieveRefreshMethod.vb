' Adds to the AP4B form a refresh method that hands received text to ShowRecieveData.
Imports System.IO.File


Imports System.IO.Ports

Partial Public Class AP4B
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''刷新方法

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ' The string is passed on unchanged, with no check for null or empty text.
        ShowRecieveData(str)

    End Sub


End Class
