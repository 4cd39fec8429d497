' Holds per-phase integer readings and a refresh delegate for the harmonic form, and supplies its
' constructor and a Dispose that frees designer components before the base form.
Imports System.Runtime.InteropServices
Partial Public Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Private harm_reg As Integer = 0                     '显示第几组谐波
    ''' <summary>
    ''' Upper bound 2 gives three elements, indices 0 to 2, one per phase.
    ''' </summary>
    Private I_array(2) As Integer                           '存储每相电流
    Private V_array(2) As Integer                          '存储每相电压
    Private P_array(2) As Integer                         '存储每相将有功
    Private Q_array(2) As Integer                         '存储每相无功
    Private S_array(2) As Integer                        '存储每相视在
    Private PF_array(2) As Integer                      '存储每相功率因数
    ''' <summary>
    ''' Upper bound 35 gives 36 slots.
    ''' </summary>
    Private har_value_array(35) As Integer              '存储每相谐波
    Private yu_array(2) As Integer
    Private yi_array(2) As Integer
    Private fu_array(2) As Integer
    Private fi_array(2) As Integer
    ''' <summary>
    ''' Upper bound 3 gives four elements, one more than the per-phase arrays.
    ''' </summary>
    Private fp_array(3) As Integer
    Private fq_array(3) As Integer
    Private fs_array(3) As Integer
    Private fpf_array(3) As Integer
    Private hu_array(2) As Integer
    Private hi_array(2) As Integer
    ''' <summary>
    ''' Created once per form instance and bound to RecieveRefreshMethod.
    ''' </summary>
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
            ' Kept in Finally so the base form is disposed even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
