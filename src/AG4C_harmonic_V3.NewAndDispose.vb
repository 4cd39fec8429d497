' Partial form class that sets up fixed-size Integer buffers and a refresh delegate, builds its
' designer controls in the constructor, and releases its designer components on disposal before
' handing off to the base form.
Imports System.IO.Ports
Imports System.Runtime.InteropServices

Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim harm_reg As Integer = 0

    ''' <summary>
    ''' VB array bounds are upper indices, so each (5) array holds six Integers (indices 0 to 5),
    ''' and the (2) and (3) arrays hold three and four.
    ''' </summary>
    Dim I_array(5) As Integer
    Dim V_array(5) As Integer
    Dim P_array(5) As Integer
    Dim Q_array(5) As Integer
    Dim S_array(5) As Integer
    Dim PF_array(5) As Integer
    Dim pt100_value(2) As Integer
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

    ''' <summary>
    ''' One delegate per form instance, bound to RecieveRefreshMethod when the field is initialised.
    ''' </summary>
    Private RecieveRefresh As RecieveRefreshMethodDelegate = AddressOf RecieveRefreshMethod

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
            ' Sitting in Finally, the base form's Dispose still runs even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
