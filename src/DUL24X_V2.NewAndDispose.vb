' Holds the form's per-instance state, which is a counter, Integer arrays, one Long array and a
' delegate bound to RecieveRefreshMethod, all set up before the constructor calls
' InitializeComponent. Dispose frees the designer's component container, then the base form.
Partial Public Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Dim harm_reg As Integer = 0
    ''' <summary>
    ''' A VB array declared with upper bound 32 holds 33 elements, indices 0 through 32.
    ''' </summary>
    Dim vi_array(32) As Integer
    Dim I_array(2) As Integer
    Dim V_array(2) As Integer
    Dim P_array(2) As Integer
    Dim Q_array(2) As Integer
    Dim S_array(2) As Integer
    Dim PF_array(2) As Integer
    Dim F(32) As Integer
    Dim har_value_array(35) As Integer

    Dim yu_array(2) As Integer
    Dim yi_array(2) As Integer
    Dim fu_array(2) As Integer
    Dim fi_array(2) As Integer
    Dim fp_array(3) As Integer
    Dim fq_array(3) As Integer
    Dim fs_array(3) As Integer
    Dim fpf_array(3) As Integer

    Dim hu_array(2) As Integer
    Dim hi_array(2) As Integer

    Dim max_vi_value(32) As Integer
    Dim min_vi_value(32) As Integer
    Dim avg_vi_value(32) As Integer
    ''' <summary>
    ''' Long, unlike the Integer arrays beside it, so larger values fit without overflow.
    ''' </summary>
    Dim all_vi_value(32) As Long

    Dim RecieveRefresh As RecieveRefreshMethodDelegate = AddressOf RecieveRefreshMethod

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
