' Holds the form's per-instance state, builds the form through its designer setup, and releases
' designer-created components on disposal.
Partial Public Class AG4C
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each array has three Integer slots, indexes 0 to 2, because Visual Basic array bounds are
    ''' inclusive.
    ''' </summary>
    Dim I_array(2) As Integer
    Dim V_array(2) As Integer
    Dim P_array(2) As Integer
    Dim Q_array(2) As Integer
    Dim S_array(2) As Integer
    Dim PF_array(2) As Integer
    ''' <summary>
    ''' Created once per form, so every use shares this one delegate bound to RecieveRefreshMethod.
    ''' </summary>
    Dim RecieveRefresh As New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 清理所有正在使用的资源。
    ''' </summary>
    ''' <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose, and only if the
            ' designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region " Windows 窗体设计器生成的代码 "

#End Region

End Class
