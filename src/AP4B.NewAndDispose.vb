' Sets up and tears down the form and holds six three-element integer arrays plus a delegate bound
' to RecieveRefreshMethod, all shared across the partial class.
Partial Public Class AP4B
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Dim I_array(2) As Integer
    ''' <summary>
    ''' Like each array here, bound 2 gives indices 0 through 2.
    ''' </summary>
    Dim V_array(2) As Integer
    Dim P_array(2) As Integer
    Dim Q_array(2) As Integer
    Dim S_array(2) As Integer
    Dim PF_array(2) As Integer
    Private RecieveRefresh As New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
