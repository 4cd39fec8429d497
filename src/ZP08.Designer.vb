Partial Public Class ZP08
    Inherits System.Windows.Forms.Form

    Dim harm_reg As Integer = &H0
    Dim vi_array(32) As Integer
    Dim I_array(32) As Integer
    Dim V_array(32) As Integer
    Dim P_array(32) As Integer
    Dim Q_array(32) As Integer
    Dim S_array(32) As Integer
    Dim PF_array(32) As Integer
    Dim F(32) As Integer
    Dim DI_array(32) As Integer
    Dim DV_array(32) As Integer
    Dim FKWH(32) As ULong
    Dim NKWH(32) As ULong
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
    Private RecieveRefresh As New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
