' Main window that saves serial-port settings through My.Settings, shows a status-bar clock and
' opens a per-product dialog for the row chosen in ListView1. Load shows this form, then waits on
' frmcomm until that dialog closes, and only then fills the clock labels and starts Timer1.
' Clicking a row copies its columns into shared variables declared outside this class. A
' double-click, ToolStripButton4 or the 演示 menu item then calls receive_produce_name, which reads
' the row again and picks a dialog from the product name, setting flay_v_i before the dialog
' opens. Closing the form by any route raises FormClosed, whose handler copies frmcomm's displayed
' settings and skim_file into My.Settings and closes frmcomm.SerialPort1.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Windows.Forms


Public Class frmmain
    ''' <summary>
    ''' Loaded from My.Settings.save_skinfile on Load and written back on close; nothing in this
    ''' class changes it in between, so the saved value is carried through unchanged.
    ''' </summary>
    Dim skim_file As String
    ''' <summary>
    ''' Set to 0 on Load and on every selection change, and to 1 by ListView1_MouseClick, so 1 marks
    ''' a row that was clicked after the selection last changed.
    ''' </summary>
    Dim flay_select As Byte
    ''' <summary>
    ''' Me.Close raises FormClosed, so the exit menu also goes through frmmain_close and its
    ''' settings save and port close.
    ''' </summary>
    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Any error in the assignments or in closing the port jumps to the empty ErrorHandler and ends
    ''' the method quietly. For example, if one settings assignment throws, the later assignments
    ''' and the port close are skipped.
    ''' </summary>
    Private Sub frmmain_close(sender As Object, e As EventArgs) Handles Me.FormClosed
        On Error GoTo ErrorHandler
        ' The saved values are the text frmcomm currently shows in its labels, not properties read
        ' from the port. Parity is the exception and comes from the com_parity_value variable.
        My.Settings.save_partname = frmcomm.LinkLabel_COM.Text
        My.Settings.save_baud = frmcomm.LinkLabel_bps.Text
        My.Settings.save_databit = frmcomm.Label_databit.Text
        My.Settings.save_stopbit = frmcomm.Label_stopbit.Text
        My.Settings.save_parity = com_parity_value
        My.Settings.save_skinfile = skim_file

        ' Releases the port held by frmcomm when the main window goes away. The IsOpen test skips
        ' the call when the port was never opened.
        If frmcomm.SerialPort1.IsOpen Then
            frmcomm.SerialPort1.Close()
        End If
        ' Keeps the normal path from falling into the ErrorHandler label; since the label has no
        ' statements, both paths end the same way.
        Exit Sub
ErrorHandler:
    End Sub


    ''' <summary>
    ''' The order matters here. Flags are reset and the saved value restored first, then the form is
    ''' shown. frmcomm.ShowDialog then blocks until the user closes it, and only after that are the
    ''' clock labels filled and Timer1 started.
    ''' </summary>
    Private Sub frmmain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim OsV As String = Environment.OSVersion.ToString '获取操作系统的名称及版本号

        ' Pointer size in bytes times 8: 8 bytes in a 64-bit process gives 64, and 4 bytes in a
        ' 32-bit process gives 32.
        Dim iLen As Integer = Marshal.SizeOf(IntPtr.Zero) * 8

        ' Starts at 0; receive_produce_name sets it to 10 only after the AJ62, JP23, AP32 and AJ32
        ' dialogs return, and other branches leave it alone.
        flay_set_time = 0
        skim_file = My.Settings.save_skinfile
        If skim_file <> "" Then
        End If
        flay_auto_find_start = False


        ' Showing the form before the modal frmcomm dialog puts the main window on screen behind
        ' it; otherwise the dialog would appear while Load is still running and the main window is
        ' not yet visible.
        Me.Show()
        frmcomm.ShowDialog()
        ' Now.Date carries a midnight time, and VB's string conversion of such a Date prints only
        ' the date part in the current culture's format.
        ToolStripStatusLabel4.Text = Now.Date
        ' The parts are joined without zero padding, so 09:05:03 shows as "9:5:3" and the label
        ' width varies with the time.
        ToolStripStatusLabel3.Text = Now.Hour & ":" & Now.Minute & ":" & Now.Second

        ' Started only after the frmcomm dialog closes; each tick rewrites the same two labels set
        ' just above.
        Timer1.Enabled = True
        flay_clat_static = True
        flay_select = 0

    End Sub

    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)


        Me.Close()

    End Sub


    Private Sub ListView1_DragOver(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragOver

    End Sub

    ''' <summary>
    ''' Copies the first selected row into the shared select_ variables: column 0 is the address,
    ''' column 1 the product name, and columns 3 to 6 are passed through Val. Val keeps only a
    ''' leading number, so "220V" gives 220 and "abc" gives 0. Columns 2 and 7 and the row's Tag are
    ''' read only by receive_produce_name.
    ''' </summary>
    Private Sub ListView1_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseClick
        select_produce_name = ListView1.SelectedItems(0).SubItems(1).Text
        select_addr_value = ListView1.SelectedItems(0).SubItems(0).Text
        select_v_range = Val(ListView1.SelectedItems(0).SubItems(3).Text)
        select_I_range = Val(ListView1.SelectedItems(0).SubItems(4).Text)
        select_v_channal = Val(ListView1.SelectedItems(0).SubItems(5).Text)
        select_i_channal = Val(ListView1.SelectedItems(0).SubItems(6).Text)
        If flay_clat_static = True Then
        End If
        ' Set last, after the columns are copied, so a value of 1 means the select_ variables
        ' match the clicked row.
        flay_select = 1
    End Sub

    ''' <summary>
    ''' Runs on every selection change, including a change to no selection, and clears flay_select
    ''' so an earlier click no longer counts.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

        Dim list_value As Byte


        ' The count of selected rows is stored in a Byte local.
        list_value = ListView1.SelectedIndices.Count

        flay_select = 0


    End Sub


    Private Sub 关于ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 关于ToolStripMenuItem.Click
        ' Modal, so the main form is blocked until the about box closes.
        AboutBox1.ShowDialog()
    End Sub


    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Reopens the same settings dialog shown at startup, so the port settings can be changed
        ' later; the values saved on close are whatever its labels show at that time.
        frmcomm.ShowDialog()
    End Sub


    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Opens set_produce modally; the 搜索 menu item opens the same form.
        set_produce.ShowDialog()
    End Sub
    Private Sub ToolStripStatusLabel5_Click(sender As Object, e As EventArgs)
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Keeps the clock labels current with the same formatting as Load: an unpadded time and a
    ''' date-only string.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ToolStripStatusLabel4.Text = Now.Date
        ToolStripStatusLabel3.Text = Now.Hour & ":" & Now.Minute & ":" & Now.Second
    End Sub
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs)
        On Error GoTo ErrorHandler
        ' Closing the port here first means frmmain_close later finds it closed and skips its own
        ' Close.
        If frmcomm.SerialPort1.IsOpen Then
            frmcomm.SerialPort1.Close()
        End If
        Me.Close()
        Exit Sub
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Public entry point used by the double-click, ToolStripButton4 and the 演示 menu item. If no
    ''' row is selected, SelectedItems(0) raises an error that jumps to ErrorHandler, so no variable
    ''' is updated and no dialog opens.
    ''' </summary>
    Public Sub receive_produce_name()
        On Error GoTo ErrorHandler

        ' Uses the same column layout as ListView1_MouseClick, read again so that a double-click
        ' or the 显示 button acts on the current selection. Column 2 gives the version that routes
        ' JP23 and ZI08, the row's Tag the suffix that routes AJ32, the unshown subitem 7 the
        ' resolution the screens scale by.
        select_produce_name = ListView1.SelectedItems(0).SubItems(1).Text
        select_addr_value = ListView1.SelectedItems(0).SubItems(0).Text
        select_v_range = Val(ListView1.SelectedItems(0).SubItems(3).Text)
        select_I_range = Val(ListView1.SelectedItems(0).SubItems(4).Text)
        select_v_channal = Val(ListView1.SelectedItems(0).SubItems(5).Text)
        select_i_channal = Val(ListView1.SelectedItems(0).SubItems(6).Text)
        vi_range = Val(ListView1.SelectedItems(0).SubItems(7).Text)
        version_name = ListView1.SelectedItems(0).SubItems(2).Text
        produce_name2 = ListView1.SelectedItems(0).Tag

        ' The product name picks the dialog by exact string match, and the first matching Case
        ' wins. In the family branches the two-digit suffix becomes flay_v_i; for example "HU07"
        ' gives 7 and "ZH12" gives 12. flay_v_i is always assigned before ShowDialog, so the
        ' dialog runs with the new value. Any name not listed falls to Case Else.
        Select Case select_produce_name
            Case "AJ62"
                ' flay_set_time is set only after ShowDialog returns, so the dialog itself runs
                ' with the previous value and later code sees 10.
                AG4C_harmonic.ShowDialog()
                flay_set_time = 10
            Case "4408"
                ' Unlike the family branches, this value is not taken from the name: "4408" gives
                ' 16.
                flay_v_i = 16
                ZP08.ShowDialog()

            Case "JP23"

                ' The version must match one of these strings exactly; "V2" or "v2.0" opens
                ' nothing and shows the warning, yet flay_set_time is still set to 10 below.
                If version_name = "V1.0" Then
                    AG4C_harmonic.ShowDialog()
                ElseIf version_name = "V2.0" Then
                    AG4C_harmonic_V2.ShowDialog()
                ElseIf version_name = "V3.0" Then
                    AG4C_harmonic_V3.ShowDialog()
                Else
                    MsgBox("请先选择产品型号！", vbOKOnly, "警告")
                End If
                flay_set_time = 10
            Case "JP12"
                AGC44.ShowDialog()
            Case "AP32"
                AP32.ShowDialog()
                flay_set_time = 10
            Case "AJ32"
                ' Only a Tag equal to "10" picks the AP32 dialog; any other Tag, including none,
                ' opens AJ3220.
                If produce_name2 = "10" Then
                    AP32.ShowDialog()
                Else
                    AJ3220.ShowDialog()
                End If
                flay_set_time = 10


            ' ZU01 to ZU24 all open DUL24X_V2, and the only difference is the suffix copied into
            ' flay_v_i.
            Case "ZU01"
                flay_v_i = 1
                DUL24X_V2.ShowDialog()
            Case "ZU02"
                flay_v_i = 2
                DUL24X_V2.ShowDialog()
            Case "ZU03"
                flay_v_i = 3
                DUL24X_V2.ShowDialog()
            Case "ZU04"
                flay_v_i = 4
                DUL24X_V2.ShowDialog()
            Case "ZU05"
                flay_v_i = 5
                DUL24X_V2.ShowDialog()
            Case "ZU06"
                flay_v_i = 6
                DUL24X_V2.ShowDialog()
            Case "ZU07"
                flay_v_i = 7
                DUL24X_V2.ShowDialog()
            Case "ZU08"
                flay_v_i = 8
                DUL24X_V2.ShowDialog()
            Case "ZU09"
                flay_v_i = 9
                DUL24X_V2.ShowDialog()
            Case "ZU10"
                flay_v_i = 10
                DUL24X_V2.ShowDialog()
            Case "ZU11"
                flay_v_i = 11
                DUL24X_V2.ShowDialog()
            Case "ZU12"
                flay_v_i = 12
                DUL24X_V2.ShowDialog()
            Case "ZU13"
                flay_v_i = 13
                DUL24X_V2.ShowDialog()
            Case "ZU14"
                flay_v_i = 14
                DUL24X_V2.ShowDialog()
            Case "ZU15"
                flay_v_i = 15
                DUL24X_V2.ShowDialog()
            Case "ZU16"
                flay_v_i = 16
                DUL24X_V2.ShowDialog()
            Case "ZU17"
                flay_v_i = 17
                DUL24X_V2.ShowDialog()
            Case "ZU18"
                flay_v_i = 18
                DUL24X_V2.ShowDialog()
            Case "ZU19"
                flay_v_i = 19
                DUL24X_V2.ShowDialog()
            Case "ZU20"
                flay_v_i = 20
                DUL24X_V2.ShowDialog()
            Case "ZU21"
                flay_v_i = 21
                DUL24X_V2.ShowDialog()
            Case "ZU22"
                flay_v_i = 22
                DUL24X_V2.ShowDialog()
            Case "ZU23"
                flay_v_i = 23
                DUL24X_V2.ShowDialog()
            ' A ZI name placed inside the ZU group. Because the first match wins, the later Case
            ' "ZI24" is never reached; both set 24 and open the same dialog, so the result is the
            ' same.
            Case "ZI24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()
            Case "ZU24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()



            ' ZI names open DUL24X_V2, except ZI08, whose dialog depends on the row's version.
            Case "ZI01"
                flay_v_i = 1
                DUL24X_V2.ShowDialog()
            Case "ZI02"
                flay_v_i = 2
                DUL24X_V2.ShowDialog()
            Case "ZI03"
                flay_v_i = 3
                DUL24X_V2.ShowDialog()
            Case "ZI04"
                flay_v_i = 4
                DUL24X_V2.ShowDialog()
            Case "ZI05"
                flay_v_i = 5
                DUL24X_V2.ShowDialog()
            Case "ZI06"
                flay_v_i = 6
                DUL24X_V2.ShowDialog()
            Case "ZI07"
                flay_v_i = 7
                DUL24X_V2.ShowDialog()
            Case "ZI08"
                flay_v_i = 8
                ' Only the exact text "V1.0" keeps ZI08 on DUL24X_V2; any other version, including
                ' an empty one, opens DUL24X_V5.
                If version_name = "V1.0" Then
                    DUL24X_V2.ShowDialog()
                Else
                    DUL24X_V5.ShowDialog()
                End If

            Case "ZI09"
                flay_v_i = 9
                DUL24X_V2.ShowDialog()
            Case "ZI10"
                flay_v_i = 10
                DUL24X_V2.ShowDialog()
            Case "ZI11"
                flay_v_i = 11
                DUL24X_V2.ShowDialog()
            Case "ZI12"
                flay_v_i = 12
                DUL24X_V2.ShowDialog()
            Case "ZI13"
                flay_v_i = 13
                DUL24X_V2.ShowDialog()
            Case "ZI14"
                flay_v_i = 14
                DUL24X_V2.ShowDialog()
            Case "ZI15"
                flay_v_i = 15
                DUL24X_V2.ShowDialog()
            Case "ZI16"
                flay_v_i = 16
                DUL24X_V2.ShowDialog()
            Case "ZI17"
                flay_v_i = 17
                DUL24X_V2.ShowDialog()
            Case "ZI18"
                flay_v_i = 18
                DUL24X_V2.ShowDialog()
            Case "ZI19"
                flay_v_i = 19
                DUL24X_V2.ShowDialog()
            Case "ZI20"
                flay_v_i = 20
                DUL24X_V2.ShowDialog()
            Case "ZI21"
                flay_v_i = 21
                DUL24X_V2.ShowDialog()
            Case "ZI22"
                flay_v_i = 22
                DUL24X_V2.ShowDialog()
            Case "ZI23"
                flay_v_i = 23
                DUL24X_V2.ShowDialog()
            Case "ZI24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()
            ' This Case is reached before the one at the end of the JI group, so the later Case
            ' "JI24" never runs; both set 24 and open DUL24X_V2.
            Case "JI24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()


            ' HU01 to HU24 and HI01 to HI24 are full runs that all open DUL24X_V2.
            Case "HU01"
                flay_v_i = 1
                DUL24X_V2.ShowDialog()
            Case "HU02"
                flay_v_i = 2
                DUL24X_V2.ShowDialog()
            Case "HU03"
                flay_v_i = 3
                DUL24X_V2.ShowDialog()
            Case "HU04"
                flay_v_i = 4
                DUL24X_V2.ShowDialog()
            Case "HU05"
                flay_v_i = 5
                DUL24X_V2.ShowDialog()
            Case "HU06"
                flay_v_i = 6
                DUL24X_V2.ShowDialog()
            Case "HU07"
                flay_v_i = 7
                DUL24X_V2.ShowDialog()
            Case "HU08"
                flay_v_i = 8
                DUL24X_V2.ShowDialog()
            Case "HU09"
                flay_v_i = 9
                DUL24X_V2.ShowDialog()
            Case "HU10"
                flay_v_i = 10
                DUL24X_V2.ShowDialog()
            Case "HU11"
                flay_v_i = 11
                DUL24X_V2.ShowDialog()
            Case "HU12"
                flay_v_i = 12
                DUL24X_V2.ShowDialog()
            Case "HU13"
                flay_v_i = 13
                DUL24X_V2.ShowDialog()
            Case "HU14"
                flay_v_i = 14
                DUL24X_V2.ShowDialog()
            Case "HU15"
                flay_v_i = 15
                DUL24X_V2.ShowDialog()
            Case "HU16"
                flay_v_i = 16
                DUL24X_V2.ShowDialog()
            Case "HU17"
                flay_v_i = 17
                DUL24X_V2.ShowDialog()
            Case "HU18"
                flay_v_i = 18
                DUL24X_V2.ShowDialog()
            Case "HU19"
                flay_v_i = 19
                DUL24X_V2.ShowDialog()
            Case "HU20"
                flay_v_i = 20
                DUL24X_V2.ShowDialog()
            Case "HU21"
                flay_v_i = 21
                DUL24X_V2.ShowDialog()
            Case "HU22"
                flay_v_i = 22
                DUL24X_V2.ShowDialog()
            Case "HU23"
                flay_v_i = 23
                DUL24X_V2.ShowDialog()
            Case "HU24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()
            Case "HI01"
                flay_v_i = 1
                DUL24X_V2.ShowDialog()
            Case "HI02"
                flay_v_i = 2
                DUL24X_V2.ShowDialog()
            Case "HI03"
                flay_v_i = 3
                DUL24X_V2.ShowDialog()
            Case "HI04"
                flay_v_i = 4
                DUL24X_V2.ShowDialog()
            Case "HI05"
                flay_v_i = 5
                DUL24X_V2.ShowDialog()
            Case "HI06"
                flay_v_i = 6
                DUL24X_V2.ShowDialog()
            Case "HI07"
                flay_v_i = 7
                DUL24X_V2.ShowDialog()
            Case "HI08"
                flay_v_i = 8
                DUL24X_V2.ShowDialog()
            Case "HI09"
                flay_v_i = 9
                DUL24X_V2.ShowDialog()
            Case "HI10"
                flay_v_i = 10
                DUL24X_V2.ShowDialog()
            Case "HI11"
                flay_v_i = 11
                DUL24X_V2.ShowDialog()
            Case "HI12"
                flay_v_i = 12
                DUL24X_V2.ShowDialog()
            Case "HI13"
                flay_v_i = 13
                DUL24X_V2.ShowDialog()
            Case "HI14"
                flay_v_i = 14
                DUL24X_V2.ShowDialog()
            Case "HI15"
                flay_v_i = 15
                DUL24X_V2.ShowDialog()
            Case "HI16"
                flay_v_i = 16
                DUL24X_V2.ShowDialog()
            Case "HI17"
                flay_v_i = 17
                DUL24X_V2.ShowDialog()
            Case "HI18"
                flay_v_i = 18
                DUL24X_V2.ShowDialog()
            Case "HI19"
                flay_v_i = 19
                DUL24X_V2.ShowDialog()
            Case "HI20"
                flay_v_i = 20
                DUL24X_V2.ShowDialog()
            Case "HI21"
                flay_v_i = 21
                DUL24X_V2.ShowDialog()
            Case "HI22"
                flay_v_i = 22
                DUL24X_V2.ShowDialog()
            Case "HI23"
                flay_v_i = 23
                DUL24X_V2.ShowDialog()
            Case "HI24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()

            ' ZH, JH and HH open DUL24X_V5 and list only 01 to 06, then even numbers from 08 to
            ' 24. An unlisted name such as "ZH07" goes to Case Else and opens DUL24X_V2 with
            ' flay_v_i 24.
            Case "ZH01"
                flay_v_i = 1
                DUL24X_V5.ShowDialog()
            Case "ZH02"
                flay_v_i = 2
                DUL24X_V5.ShowDialog()
            Case "ZH03"
                flay_v_i = 3
                DUL24X_V5.ShowDialog()
            Case "ZH04"
                flay_v_i = 4
                DUL24X_V5.ShowDialog()
            Case "ZH05"
                flay_v_i = 5
                DUL24X_V5.ShowDialog()
            Case "ZH06"
                flay_v_i = 6
                DUL24X_V5.ShowDialog()
            Case "ZH08"
                flay_v_i = 8
                DUL24X_V5.ShowDialog()

            Case "ZH10"
                flay_v_i = 10
                DUL24X_V5.ShowDialog()
            Case "ZH12"
                flay_v_i = 12
                DUL24X_V5.ShowDialog()
            Case "ZH14"
                flay_v_i = 14
                DUL24X_V5.ShowDialog()
            Case "ZH16"
                flay_v_i = 16
                DUL24X_V5.ShowDialog()
            Case "ZH18"
                flay_v_i = 18
                DUL24X_V5.ShowDialog()
            Case "ZH20"
                flay_v_i = 20
                DUL24X_V5.ShowDialog()
            Case "ZH22"
                flay_v_i = 22
                DUL24X_V5.ShowDialog()
            Case "ZH24"
                flay_v_i = 24
                DUL24X_V5.ShowDialog()
            Case "JH01"
                flay_v_i = 1
                DUL24X_V5.ShowDialog()
            Case "JH02"
                flay_v_i = 2
                DUL24X_V5.ShowDialog()
            Case "JH03"
                flay_v_i = 3
                DUL24X_V5.ShowDialog()
            Case "JH04"
                flay_v_i = 4
                DUL24X_V5.ShowDialog()
            Case "JH05"
                flay_v_i = 5
                DUL24X_V5.ShowDialog()
            Case "JH06"
                flay_v_i = 6
                DUL24X_V5.ShowDialog()
            Case "JH08"
                flay_v_i = 8
                DUL24X_V5.ShowDialog()
            Case "JH10"
                flay_v_i = 10
                DUL24X_V5.ShowDialog()
            Case "JH12"
                flay_v_i = 12
                DUL24X_V5.ShowDialog()
            Case "JH14"
                flay_v_i = 14
                DUL24X_V5.ShowDialog()
            Case "JH16"
                flay_v_i = 16
                DUL24X_V5.ShowDialog()
            Case "JH18"
                flay_v_i = 18
                DUL24X_V5.ShowDialog()
            Case "JH20"
                flay_v_i = 20
                DUL24X_V5.ShowDialog()
            Case "JH22"
                flay_v_i = 22
                DUL24X_V5.ShowDialog()
            Case "JH24"
                flay_v_i = 24
                DUL24X_V5.ShowDialog()

            Case "HH01"
                flay_v_i = 1
                DUL24X_V5.ShowDialog()
            Case "HH02"
                flay_v_i = 2
                DUL24X_V5.ShowDialog()
            Case "HH03"
                flay_v_i = 3
                DUL24X_V5.ShowDialog()
            Case "HH04"
                flay_v_i = 4
                DUL24X_V5.ShowDialog()
            Case "HH05"
                flay_v_i = 5
                DUL24X_V5.ShowDialog()
            Case "HH06"
                flay_v_i = 6
                DUL24X_V5.ShowDialog()
            Case "HH08"
                flay_v_i = 8
                DUL24X_V5.ShowDialog()
            Case "HH10"
                flay_v_i = 10
                DUL24X_V5.ShowDialog()
            Case "HH12"
                flay_v_i = 12
                DUL24X_V5.ShowDialog()
            Case "HH14"
                flay_v_i = 14
                DUL24X_V5.ShowDialog()
            Case "HH16"
                flay_v_i = 16
                DUL24X_V5.ShowDialog()
            Case "HH18"
                flay_v_i = 18
                DUL24X_V5.ShowDialog()
            Case "HH20"
                flay_v_i = 20
                DUL24X_V5.ShowDialog()
            Case "HH22"
                flay_v_i = 22
                DUL24X_V5.ShowDialog()
            Case "HH24"
                flay_v_i = 24
                DUL24X_V5.ShowDialog()

            ' JU and JI open DUL24X_V2 and have no 10 entry; "JU10" therefore goes to Case Else,
            ' which also opens DUL24X_V2 but with flay_v_i 24 rather than 10.
            Case "JU01"
                flay_v_i = 1
                DUL24X_V2.ShowDialog()
            Case "JU02"
                flay_v_i = 2
                DUL24X_V2.ShowDialog()
            Case "JU03"
                flay_v_i = 3
                DUL24X_V2.ShowDialog()
            Case "JU04"
                flay_v_i = 4
                DUL24X_V2.ShowDialog()
            Case "JU05"
                flay_v_i = 5
                DUL24X_V2.ShowDialog()
            Case "JU06"
                flay_v_i = 6
                DUL24X_V2.ShowDialog()
            Case "JU08"
                flay_v_i = 8
                DUL24X_V2.ShowDialog()


            Case "JU12"
                flay_v_i = 12
                DUL24X_V2.ShowDialog()
            Case "JU14"
                flay_v_i = 14
                DUL24X_V2.ShowDialog()
            Case "JU16"
                flay_v_i = 16
                DUL24X_V2.ShowDialog()
            Case "JU18"
                flay_v_i = 18
                DUL24X_V2.ShowDialog()
            Case "JU20"
                flay_v_i = 20
                DUL24X_V2.ShowDialog()
            Case "JU22"
                flay_v_i = 22
                DUL24X_V2.ShowDialog()
            Case "JU24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()
            Case "JI01"
                flay_v_i = 1
                DUL24X_V2.ShowDialog()
            Case "JI02"
                flay_v_i = 2
                DUL24X_V2.ShowDialog()
            Case "JI03"
                flay_v_i = 3
                DUL24X_V2.ShowDialog()
            Case "JI04"
                flay_v_i = 4
                DUL24X_V2.ShowDialog()
            Case "JI05"
                flay_v_i = 5
                DUL24X_V2.ShowDialog()
            Case "JI06"
                flay_v_i = 6
                DUL24X_V2.ShowDialog()
            Case "JI08"
                flay_v_i = 8
                DUL24X_V2.ShowDialog()
            Case "JI12"
                flay_v_i = 12
                DUL24X_V2.ShowDialog()
            Case "JI14"
                flay_v_i = 14
                DUL24X_V2.ShowDialog()
            Case "JI16"
                flay_v_i = 16
                DUL24X_V2.ShowDialog()
            Case "JI18"
                flay_v_i = 18
                DUL24X_V2.ShowDialog()
            Case "JI20"
                flay_v_i = 20
                DUL24X_V2.ShowDialog()
            Case "JI22"
                flay_v_i = 22
                DUL24X_V2.ShowDialog()
            Case "JI24"
                flay_v_i = 24
                DUL24X_V2.ShowDialog()


            ' The only name that opens DULT24X_V1, and it passes 8 in flay_v_i.
            Case "ZT08"
                flay_v_i = 8
                DULT24X_V1.ShowDialog()


            ' YX0024 and AP4B do not assign flay_v_i, so it keeps whatever an earlier selection
            ' left in it.
            Case "YX0024"
                YX0024.ShowDialog()
            Case "AP4B"
                AP4B.ShowDialog()

            ' A row with an empty product name opens AG4C_harmonic_V2 directly, without a version
            ' check.
            Case ""
                AG4C_harmonic_V2.ShowDialog()

            Case "HP03"
                AG4C.ShowDialog()
            Case "HP08"
                HP08.ShowDialog()
            ' A product named "ZP08" opens the HP08 dialog, the same as "HP08"; the ZP08 form is
            ' reached only through "4408".
            Case "ZP08"
                HP08.ShowDialog()
            ' Any name not listed above, including unlisted family suffixes, opens DUL24X_V2 with
            ' 24.
            Case Else
                flay_v_i = 24
                DUL24X_V2.ShowDialog()

        End Select
' Reached both by falling through after the Select and by any error above; either way the method
' returns here.
ErrorHandler:
        Exit Sub

    End Sub



    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' A double-click reads the row again rather than trusting the click handler's copy, so
        ' version, Tag and column 7 are also loaded.
        receive_produce_name()
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' Same action as a double-click, for the currently selected row.
        receive_produce_name()
    End Sub

    Private Sub Office2007ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MidsummersskToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub XPBlueToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub XPGreenToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub XPOrangeToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub MacOSToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub WarmToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CalmnesssskToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SportsBlueToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub 原生态ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Mp10ToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Mp10mulberryToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Mp10greenToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GlassBrownToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GlassGreenToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GlassOrangeToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DiamondblueToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DiamondGreenToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DiamondOliveToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista1ToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista1greenToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color1ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color2ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color3ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color4ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color5ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color6ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Vista2color7ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripStatusLabel3_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel3.Click

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ToolStripStatusLabel2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs)
        frmcomm.ShowDialog()
    End Sub

    Private Sub 搜索ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 搜索ToolStripMenuItem.Click
        set_produce.ShowDialog()
    End Sub

    Private Sub 演示ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 演示ToolStripMenuItem.Click
        ' The 演示 menu item is a third route into receive_produce_name, with the same behaviour
        ' when no row is selected.
        receive_produce_name()
    End Sub

    Private Sub ToolStripStatusLabel4_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel4.Click

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs)
        AboutBox1.ShowDialog()
    End Sub

    Private Sub ToolStripButton5_Click_1(sender As Object, e As EventArgs)
        AboutBox1.ShowDialog()
    End Sub

    Private Sub ToolStripButton_crc_Click(sender As Object, e As EventArgs) Handles ToolStripButton_crc.Click
        ' Show rather than ShowDialog, so this window opens modelessly and the main form stays
        ' usable alongside it.
        MODBUSRTU_CRC.Show()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' Also opened modelessly with Show, unlike the settings and product dialogs, which block
        ' the main form.
        temp_change.Show()
    End Sub
End Class
