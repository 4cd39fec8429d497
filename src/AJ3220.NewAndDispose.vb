Partial Public Class AJ3220
    Inherits System.Windows.Forms.Form

    '定义数组存储所用变量
    Dim I_array(2) As Integer     '三相电流数组
    ''' <summary>
    ''' Upper bound 2 gives three elements, indices 0 to 2, one per phase; the other arrays follow
    ''' the same layout.
    ''' </summary>
    Dim V_array(2) As Integer     '三相电压数组
    Dim P_array(2) As Integer     '三相有功数组
    Dim Q_array(2) As Integer     '三相无功数组
    Dim S_array(2) As Integer     '三相视在功率数组
    Dim PF_array(2) As Integer    '三相功率因数数组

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
            ' Base disposal sits in Finally so the form is still released even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
