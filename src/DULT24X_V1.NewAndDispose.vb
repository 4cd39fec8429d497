' Holds the form's shared state in fixed-size integer arrays, creates the form's controls through
' InitializeComponent, and releases the designer's component container before the base form cleans
' itself up.
Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    Dim harm_reg As Integer = 0
    ''' <summary>
    ''' In VB the number is the upper bound, so vi_array(32) has 33 elements, indices 0 to 32.
    ''' </summary>
    Dim vi_array(32) As Integer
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
    ''' <summary>
    ''' Int64 where its neighbours use Integer, so its elements can hold values beyond the Integer
    ''' range.
    ''' </summary>
    Dim all_vi_value(32) As Int64

    Dim RANG_VALUE(100) As Integer
    ''' <summary>
    ''' Created once per form instance and bound to RecieveRefreshMethod.
    ''' </summary>
    Dim RecieveRefresh As RecieveRefreshMethodDelegate = New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created no container, and disposing is False
            ' on a finalizer call, when managed objects must be left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
