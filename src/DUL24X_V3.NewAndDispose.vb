' Declares the form's integer buffers, a delegate bound to RecieveRefreshMethod, the constructor
' and Dispose. The constructor builds the controls through InitializeComponent, and Dispose
' releases the component container before the base form is disposed.
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Runtime.InteropServices


Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form

    Dim harm_reg As Integer = 0
    ''' <summary>
    ''' VB array bounds are inclusive, so 0 To 32 holds 33 values, the same length as the max, min,
    ''' avg and all arrays below.
    ''' </summary>
    Dim vi_array(0 To 32) As Integer
    Dim I_array(0 To 2) As Integer
    Dim V_array(0 To 2) As Integer
    Dim P_array(0 To 2) As Integer
    Dim Q_array(0 To 2) As Integer
    Dim S_array(0 To 2) As Integer
    Dim PF_array(0 To 2) As Integer
    Dim har_value_array(0 To 35) As Integer
    Dim yu_array(0 To 2) As Integer
    Dim yi_array(0 To 2) As Integer
    Dim fu_array(0 To 2) As Integer
    Dim fi_array(0 To 2) As Integer
    Dim fp_array(0 To 3) As Integer
    Dim fq_array(0 To 3) As Integer
    Dim fs_array(0 To 3) As Integer
    Dim fpf_array(0 To 3) As Integer
    Dim hu_array(0 To 2) As Integer
    Dim hi_array(0 To 2) As Integer
    Dim max_vi_value(0 To 32) As Integer
    Dim min_vi_value(0 To 32) As Integer
    Dim avg_vi_value(0 To 32) As Integer
    Dim all_vi_value(0 To 32) As Long
    ''' <summary>
    ''' The delegate is created once per form instance, so every use shares it.
    ''' </summary>
    Private RecieveRefresh As RecieveRefreshMethodDelegate = New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
