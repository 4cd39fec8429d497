' Holds the form's per-instance integer buffers and the delegate bound to RecieveRefreshMethod,
' and disposes the form's designer components before the base form is torn down.
Partial Public Class DUL24X_V5
    Inherits System.Windows.Forms.Form

#Region "通用变量"
    '-------------------变量--------------------
    Dim harm_reg As Integer = 0

    ''' <summary>
    ''' In Visual Basic an array declared with bound 32 has 33 elements, indices 0 to 32, and each
    ''' bound below follows the same rule.
    ''' </summary>
    Dim vi_array(32) As Integer        'Data
    Dim I_array(2) As Integer
    Dim V_array(2) As Integer
    Dim P_array(2) As Integer
    Dim Q_array(2) As Integer
    Dim S_array(2) As Integer
    Dim PF_array(2) As Integer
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
    Dim all_vi_value(32) As Long
    Dim RANG_VALUE(100) As Integer

    Dim RecieveRefresh As RecieveRefreshMethodDelegate = AddressOf RecieveRefreshMethod
#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナーで必要です。

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal (disposing True), not
            ' during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region
#End Region

End Class
