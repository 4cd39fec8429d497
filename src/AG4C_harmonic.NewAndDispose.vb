' Holds this form's integer buffers and a delegate bound to RecieveRefreshMethod, builds the
' designer controls in the constructor, and frees the component container on disposal; field
' initializers run before InitializeComponent.
Partial Public Class AG4C_harmonic
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Dim harm_reg As Integer = 0
    ''' <summary>
    ''' VB array bounds are upper indices, so New Integer(5) gives six elements, 0 to 5, and each
    ''' array below follows the same rule.
    ''' </summary>
    Dim I_array() As Integer = New Integer(5) {}
    Dim V_array() As Integer = New Integer(5) {}
    Dim P_array() As Integer = New Integer(5) {}
    Dim Q_array() As Integer = New Integer(5) {}
    Dim S_array() As Integer = New Integer(5) {}
    Dim PF_array() As Integer = New Integer(5) {}
    Dim pt100_value() As Integer = New Integer(2) {}
    ''' <summary>
    ''' An upper bound of 35 gives 36 elements.
    ''' </summary>
    Dim har_value_array() As Integer = New Integer(35) {}
    Dim yu_array() As Integer = New Integer(2) {}
    Dim yi_array() As Integer = New Integer(2) {}
    Dim fu_array() As Integer = New Integer(2) {}
    Dim fi_array() As Integer = New Integer(2) {}
    Dim fp_array() As Integer = New Integer(3) {}
    Dim fq_array() As Integer = New Integer(3) {}
    Dim fs_array() As Integer = New Integer(3) {}
    Dim fpf_array() As Integer = New Integer(3) {}
    Dim hu_array() As Integer = New Integer(2) {}
    Dim hi_array() As Integer = New Integer(2) {}

    ''' <summary>
    ''' Created once per form instance.
    ''' </summary>
    Dim RecieveRefresh As RecieveRefreshMethodDelegate = AddressOf RecieveRefreshMethod

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if components.Dispose throws.
        Try
            ' When disposing is False, the managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
