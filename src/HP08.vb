' Part of a Windows Forms window that keeps electrical readings as instance arrays shared across
' the class: per-quantity tables, small per-phase fundamental and non-sinusoidal sets, and running
' maximum, minimum, average and totals. The constructor only builds the designer layout, and
' Dispose releases designer components before the base form.
Imports System.IO.Ports

Partial Public Class HP08
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Dim harm_reg As Integer = 0         '谐波表平台的起始位置指示
    ''' <summary>
    ''' VB array bounds are inclusive, so each (32) array has 33 slots, indexes 0 to 32.
    ''' </summary>
    Dim vi_array(32) As Integer         '读取电压和电流的值矩阵，32个数
    Dim I_array(32) As Integer          ' 电流幅值
    Dim V_array(32) As Integer          ' 电压幅值
    Dim P_array(32) As Integer          ' 有功功率
    Dim Q_array(32) As Integer          ' 无功功率
    Dim S_array(32) As Integer          ' 视在功率
    Dim PF_array(32) As Integer         ' 功率系数
    '高数界面
    Dim F_ARRAY(32) As Integer        ' 频率
    Dim DI_array(32) As Integer       ' 谐波和总有效值
    Dim DV_array(32) As Integer       ' 谐波和总有效值
    Dim FKWH(32) As ULong
    Dim NKWH(32) As ULong
    ''' <summary>
    ''' Bound 35 gives 36 slots.
    ''' </summary>
    Dim har_value_array(35) As Integer       '储存14（电压），15 （电流）谐波公式的数值，共三相

    Dim yu_array(2) As Integer       '基波电压
    Dim yi_array(2) As Integer       '基波电流
    Dim fu_array(2) As Integer       '非正弦电压
    Dim fi_array(2) As Integer       '非正弦电流
    ''' <summary>
    ''' The power arrays have bound 3 (four slots), one more than the bound-2 voltage and current
    ''' arrays.
    ''' </summary>
    Dim fp_array(3) As Integer       '非正弦有功
    Dim fq_array(3) As Integer       '非正弦无功
    Dim fs_array(3) As Integer       '非正弦视在
    Dim fpf_array(3) As Integer      '非正弦功率因素
    Dim hu_array(2) As Integer       '谐波电压含量系数
    Dim hi_array(2) As Integer       '谐波电流含量系数
    '最大最小平均值
    Dim max_vi_value(32) As Integer       '最大值
    Dim min_vi_value(32) As Integer       '最小值
    Dim avg_vi_value(32) As Integer       '平均值
    ''' <summary>
    ''' Long, unlike the Integer extremes, gives sums of many Integer samples more headroom before
    ''' overflow.
    ''' </summary>
    Dim all_vi_value(32) As Long       '总数

    ''' <summary>
    ''' Field initializers run at construction, before InitializeComponent, so this delegate exists
    ''' for the form's whole lifetime.
    ''' </summary>
    Dim RecieveRefresh As RecieveRefreshMethodDelegate = New RecieveRefreshMethodDelegate(AddressOf RecieveRefreshMethod)

    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures base Form disposal still runs if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
