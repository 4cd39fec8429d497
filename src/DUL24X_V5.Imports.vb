Imports vb = Microsoft.VisualBasic
Imports System.IO.Ports
Imports EFCom
Imports PCANBasicclass

Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

End Class
