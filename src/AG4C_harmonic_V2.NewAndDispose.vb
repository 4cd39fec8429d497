Partial Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is True; components stays
            ' Nothing if nothing was ever assigned to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is still disposed even if releasing
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Private harm_reg As Integer
    Private I_array(0 To 5) As Integer '电流通道
    Private V_array(0 To 5) As Integer
    Private P_array(0 To 5) As Integer
    Private Q_array(0 To 5) As Integer
    Private S_array(0 To 5) As Integer
    Private PF_array(0 To 5) As Integer
    Private pt100_value(0 To 2) As Integer

    ''' <summary>
    ''' This array holds 36 elements, indices 0 to 35.
    ''' </summary>
    Private har_value_array(0 To 35) As Integer
    Private yu_array(0 To 2) As Integer
    Private yi_array(0 To 2) As Integer
    Private fu_array(0 To 2) As Integer
    Private fi_array(0 To 2) As Integer
    ''' <summary>
    ''' This group of arrays has four elements each, one more than the three-element arrays around
    ''' them.
    ''' </summary>
    Private fp_array(0 To 3) As Integer
    Private fq_array(0 To 3) As Integer
    Private fs_array(0 To 3) As Integer
    Private fpf_array(0 To 3) As Integer
    Private hu_array(0 To 2) As Integer
    Private hi_array(0 To 2) As Integer
    ''' <summary>
    ''' One delegate is created per form instance, bound to that instance's RecieveRefreshMethod.
    ''' </summary>
    Private RecieveRefresh As RecieveRefreshMethodDelegate = New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

End Class
