Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Partial Public Class AP32
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

#End Region
End Class
