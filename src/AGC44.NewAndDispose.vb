' Declares this form's register and energy arrays and a delegate bound to RecieveRefreshMethod;
' New builds the designer controls, and Dispose releases the designer components before handing
' off to the base form.
Partial Public Class AGC44
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    'A组寄存器值
    Dim I_array(12) As Integer
    ''' <summary>
    ''' As with I_array, a VB bound of 12 gives thirteen slots, indices 0 to 12.
    ''' </summary>
    Dim V_array(12) As Integer
    Dim P_array(12) As Integer
    Dim Q_array(12) As Integer
    Dim S_array(12) As Integer
    Dim PF_array(12) As Integer

    ''' <summary>
    ''' A bound of 4 gives five slots, indices 0 to 4.
    ''' </summary>
    Dim A_F(4) As Integer
    Dim A_P_ALL(4) As Integer
    Dim A_Q_ALL(4) As Integer
    Dim A_S_ALL(4) As Integer
    Dim A_PF_ALL(4) As Integer
    '能耗
    Dim S_FKWH(12) As ULong
    ''' <summary>
    ''' The energy counters use unsigned 64-bit ULong, so they cannot hold negative values.
    ''' </summary>
    Dim S_NKWH(12) As ULong
    Dim S_FKVARH(12) As ULong
    Dim S_NKVARH(12) As ULong

    Dim A_FKWH(12) As ULong
    Dim A_NKWH(12) As ULong
    Dim A_FKVARH(12) As ULong
    Dim A_NKVARH(12) As ULong

    ''' <summary>
    ''' The field initializer binds the delegate before the New body runs.
    ''' </summary>
    Private RecieveRefresh As RecieveRefreshMethodDelegate = AddressOf RecieveRefreshMethod
    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal text As String)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' The components are released only on an explicit dispose (disposing True).
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
