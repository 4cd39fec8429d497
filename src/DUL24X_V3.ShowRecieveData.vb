Imports System.Math
Imports System.Threading.Thread
Imports System.Windows.Forms.MouseEventArgs
Imports System.IO.Ports
Imports Microsoft.Win32
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class DUL24X_V3
    Inherits System.Windows.Forms.Form
#Region "接收数据"


    ''' <summary>
    ''' Shows one received frame according to flay_receive_static. Mode 0 shows the string, updates
    ''' the counter, optional log, scaled channel values and running statistics. Mode 1 only appends
    ''' the raw string. Modes 2 and 3 do nothing. The string itself is never parsed here: the
    ''' channel values come from vi_array, which must already hold this frame's readings before the
    ''' call. Because it writes to form controls directly, it must run on the thread that created
    ''' the form.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)

        ' i is the only local. It is the index of the accumulation loop and of the reset loop in
        ' mode 0. No other mode uses it, so its value after the call carries no meaning.
        Dim i As Integer

        ' In mode 0 every call counts as one received frame, even though the statistics below only
        ' take N - 1 frames out of every N.
        If flay_receive_static = 0 Then
            ' The box shows only the latest frame. Each call overwrites it rather than appending,
            ' unlike mode 1.
            TextBoxRecieve.Text = str
            ' receive_data_count only ever grows here, and nothing in this method resets it. It
            ' keeps counting across statistics cycles, and modes 1 to 3 leave it alone. It is
            ' raised before the log line below is built, so a frame's log entry and
            ' TextBox_receive_count show the same number.
            receive_data_count = receive_data_count + 1
            ' The count is turned into text by implicit conversion, so the box shows the plain
            ' number with no grouping or padding, for example 1234 rather than 1,234.
            TextBox_receive_count.Text = receive_data_count

            ' The timestamped log only grows while tab index 4 is selected and flay_receive_arer
            ' equals 55. Frames received at other times are counted but never logged. Hour, minute
            ' and second are not zero-padded, so 9 h 5 min 3 s is written as 9:5:3.
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then
                ' Each entry is the prefix, the frame number, two spaces, the clock, one space,
                ' the raw string, and then CR LF, so entries stack one per line. Because the whole
                ' Text property is reassigned with the old text plus the new entry, the box holds
                ' plain text only. Any formatting given to earlier entries is not kept.
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & CType(receive_data_count, String) & " 次  " & CType(Now.Hour, String) & ":" & CType(Now.Minute, String) & ":" & CType(Now.Second, String) & " " & str & Chr(13) & Chr(10)
            End If

            ' The number of decimals depends on the magnitude of the range the user typed in.
            ' Below 10 gives 4 decimals, below 100 gives 3, below 1000 gives 2, below 10000 gives
            ' 1, and anything else is rounded to whole units. Val returns 0 for text that does not
            ' start with a number, and any value below 10 (zero or negative included) takes this
            ' first branch.
            If Val(TextBox_vrange.Text) < 10 Then

                ' Each displayed value is raw * range / vi_range, so a raw reading equal to
                ' vi_range shows as the full range. For example, raw 5000 with range 5 and
                ' vi_range 10000 shows 2.5000. All 24 channels in a branch have to keep the same
                ' format string.
                TextBox_VI1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                ' On-screen channel n reads vi_array(n - 1), and the same offset holds for the
                ' live, max, min and average boxes throughout the method. The product is formed
                ' before the division, so raw 7 with range 3 and vi_range 10000 gives 21 / 10000 =
                ' 0.0021.
                TextBox_VI2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                ' Val is called again for every channel, but the method runs on the form's thread,
                ' so the range box cannot change between these lines. All 24 channels of one call
                ' are therefore scaled with the same range.
                TextBox_VI3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                ' The control names mix letter case (TextBox_VI1, TextBox_vi4, TextBox_Vi6).
                ' Visual Basic identifiers are case-insensitive, so each name still binds to its
                ' own control whatever its casing.
                TextBox_vi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_Vi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_Vi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_Vi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                ' A raw 0 shows as 0.0000 when vi_range is non-zero. A negative raw value keeps
                ' its minus sign: -2500 with range 5 and vi_range 10000 shows as -1.2500.
                TextBox_vi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                TextBox_vi23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
                ' Each of the five branches writes the same 24 live boxes, from TextBox_VI1 to
                ' TextBox_vi24. A mode-0 call therefore refreshes every channel's live value,
                ' whichever precision is chosen.
                TextBox_vi24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then

                ' In this branch, raw 5000 with a range of 50 and vi_range 10000 gives 25.000. A
                ' range of exactly 10 lands here and not in the four-decimal branch, because each
                ' test is a strict less-than.
                TextBox_VI1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_VI2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_VI3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_Vi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_Vi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_Vi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                ' The precision is chosen once per call from the range text, not from each
                ' channel's value. A channel reading near zero still shows three decimals here,
                ' for example 0.002.
                TextBox_vi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
                TextBox_vi24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then

                ' Range 500 with raw 5000 and vi_range 10000 gives 250.00 here. A reading above
                ' vi_range is not clipped, so raw 12000 under the same settings shows 600.00,
                ' which is above the typed range.
                TextBox_VI1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_VI2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_VI3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_Vi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_Vi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_Vi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                ' Val reads only the leading number of the text, so a range typed as 250V is read
                ' as 250 and lands in this branch.
                TextBox_vi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
                TextBox_vi24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then

                ' Range 5000 with raw 5000 and vi_range 10000 gives 2500.0 here. A range of
                ' exactly 10000 fails this test and falls through to whole units.
                TextBox_VI1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_VI2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_VI3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_Vi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_Vi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_Vi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                ' Val always takes a period as the decimal separator, whatever the system locale.
                ' A range typed as 2500.5 is read as 2500.5 and shows here with one decimal.
                TextBox_vi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
                TextBox_vi24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "0.0")
            Else
                ' At a range of 10000 or more, values are rounded to whole units. For example,
                ' 12345.6 shows as 12346.
                TextBox_VI1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "0")
                ' The format has no separate section for negatives, so a negative scaled value
                ' keeps its minus sign. For example, -1234.4 shows as -1234.
                TextBox_VI2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_VI3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_Vi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_Vi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_Vi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "0")
                ' With a range of 20000 and vi_range 10000, raw 5000 gives 10000 and raw 3 gives
                ' 6. Small readings lose all fractional detail in this branch.
                TextBox_vi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "0")
                TextBox_vi24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "0")
            End If


            '获取趋势
            calt_count = calt_count + 1
            ' calt_count is incremented before the compare, so with calt_all_count = N only N - 1
            ' readings are accumulated. The Nth call takes the Else branch, which shows the
            ' averages and resets the statistics, and that call's own reading is not added to any
            ' sum. For example, with N = 10, calls 1 to 9 accumulate and call 10 reports.
            If calt_count < calt_all_count Then

                ' The loop runs 0 To 24, which is 25 indexes, so both all_vi_value and vi_array
                ' need an element at index 24. The display code and the reset loop below only
                ' cover indexes 0 to 23.
                For i = 0 To 24
                    ' The sum holds raw, unscaled readings, and range scaling is applied only when
                    ' the averages are shown. Changing TextBox_vrange during a cycle therefore
                    ' rescales the whole average rather than splitting it between the old and new
                    ' ranges.
                    all_vi_value(i) = all_vi_value(i) + vi_array(i)
                Next

                ' Max and min boxes are rewritten only when a new extreme arrives, not on every
                ' reading. They are scaled with TextBox_vrange, as the live values are, but
                ' formatted with an empty format string, so they carry no fixed number of
                ' decimals.
                If vi_array(0) > max_vi_value(0) Then
                    ' max_vi_value stores the raw reading, not the scaled text, because the
                    ' average later subtracts it from the raw sum in all_vi_value.
                    max_vi_value(0) = vi_array(0)
                    ' Format with an empty format string falls back to general numeric text. For
                    ' example, 0.25 shows as 0.25 and 1 shows as 1, without the padded zeros of
                    ' the live boxes. Only the box for the new extreme changes, and the other
                    ' channels' boxes keep their text.
                    TextBox_maxvi1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                ' The compare is strict, so a reading equal to the current min changes nothing.
                ' Right after a reset the max is 0 and the min is 32767. The first reading
                ' strictly between those bounds passes both tests and fills both boxes of the
                ' channel with the same value.
                If vi_array(0) < min_vi_value(0) Then
                    min_vi_value(0) = vi_array(0)
                    ' The box shows range-scaled text while min_vi_value keeps the raw value. For
                    ' example, raw 5000 is stored as 5000, but with range 5 and vi_range 10000 the
                    ' box reads 2.5.
                    TextBox_minvi1.Text = Format((vi_array(0) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                ' Channel 2 repeats the channel 1 pattern with index 1. Each later block reads
                ' vi_array at index n - 1 and writes the boxes numbered n.
                If vi_array(1) > max_vi_value(1) Then
                    max_vi_value(1) = vi_array(1)
                    TextBox_maxvi2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(1) < min_vi_value(1) Then
                    min_vi_value(1) = vi_array(1)
                    TextBox_minvi2.Text = Format((vi_array(1) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(2) > max_vi_value(2) Then
                    max_vi_value(2) = vi_array(2)
                    TextBox_maxvi3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(2) < min_vi_value(2) Then
                    min_vi_value(2) = vi_array(2)
                    TextBox_minvi3.Text = Format((vi_array(2) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(3) > max_vi_value(3) Then
                    max_vi_value(3) = vi_array(3)
                    TextBox_maxvi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(3) < min_vi_value(3) Then
                    min_vi_value(3) = vi_array(3)
                    TextBox_minvi4.Text = Format((vi_array(3) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(4) > max_vi_value(4) Then
                    max_vi_value(4) = vi_array(4)
                    TextBox_maxvi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(4) < min_vi_value(4) Then
                    min_vi_value(4) = vi_array(4)
                    TextBox_minvi5.Text = Format((vi_array(4) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(5) > max_vi_value(5) Then
                    max_vi_value(5) = vi_array(5)
                    TextBox_maxvi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(5) < min_vi_value(5) Then
                    min_vi_value(5) = vi_array(5)
                    TextBox_minvi6.Text = Format((vi_array(5) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(6) > max_vi_value(6) Then
                    max_vi_value(6) = vi_array(6)
                    TextBox_maxvi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(6) < min_vi_value(6) Then
                    min_vi_value(6) = vi_array(6)
                    TextBox_minvi7.Text = Format((vi_array(6) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(7) > max_vi_value(7) Then
                    max_vi_value(7) = vi_array(7)
                    TextBox_maxvi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(7) < min_vi_value(7) Then
                    min_vi_value(7) = vi_array(7)
                    TextBox_minvi8.Text = Format((vi_array(7) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(8) > max_vi_value(8) Then
                    max_vi_value(8) = vi_array(8)
                    TextBox_maxvi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(8) < min_vi_value(8) Then
                    min_vi_value(8) = vi_array(8)
                    TextBox_minvi9.Text = Format((vi_array(8) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(9) > max_vi_value(9) Then
                    max_vi_value(9) = vi_array(9)
                    TextBox_maxvi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(9) < min_vi_value(9) Then
                    min_vi_value(9) = vi_array(9)
                    TextBox_minvi10.Text = Format((vi_array(9) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(10) > max_vi_value(10) Then
                    max_vi_value(10) = vi_array(10)
                    TextBox_maxvi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(10) < min_vi_value(10) Then
                    min_vi_value(10) = vi_array(10)
                    TextBox_minvi11.Text = Format((vi_array(10) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(11) > max_vi_value(11) Then
                    max_vi_value(11) = vi_array(11)
                    TextBox_maxvi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(11) < min_vi_value(11) Then
                    min_vi_value(11) = vi_array(11)
                    TextBox_minvi12.Text = Format((vi_array(11) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(12) > max_vi_value(12) Then
                    max_vi_value(12) = vi_array(12)
                    TextBox_maxvi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(12) < min_vi_value(12) Then
                    min_vi_value(12) = vi_array(12)
                    TextBox_minvi13.Text = Format((vi_array(12) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(13) > max_vi_value(13) Then
                    max_vi_value(13) = vi_array(13)
                    TextBox_maxvi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(13) < min_vi_value(13) Then
                    min_vi_value(13) = vi_array(13)
                    TextBox_minvi14.Text = Format((vi_array(13) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(14) > max_vi_value(14) Then
                    max_vi_value(14) = vi_array(14)
                    TextBox_maxvi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(14) < min_vi_value(14) Then
                    min_vi_value(14) = vi_array(14)
                    TextBox_minvi15.Text = Format((vi_array(14) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(15) > max_vi_value(15) Then
                    max_vi_value(15) = vi_array(15)
                    TextBox_maxvi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(15) < min_vi_value(15) Then
                    min_vi_value(15) = vi_array(15)
                    TextBox_minvi16.Text = Format((vi_array(15) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(16) > max_vi_value(16) Then
                    max_vi_value(16) = vi_array(16)
                    TextBox_maxvi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(16) < min_vi_value(16) Then
                    min_vi_value(16) = vi_array(16)
                    TextBox_minvi17.Text = Format((vi_array(16) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(17) > max_vi_value(17) Then
                    max_vi_value(17) = vi_array(17)
                    ' From channel 18 on, the box names are in capitals. Visual Basic names are
                    ' case-insensitive, so TextBox_MAXVI18 binds to the control declared with that
                    ' name in any casing.
                    TextBox_MAXVI18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(17) < min_vi_value(17) Then
                    min_vi_value(17) = vi_array(17)
                    TextBox_MINVI18.Text = Format((vi_array(17) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(18) > max_vi_value(18) Then
                    max_vi_value(18) = vi_array(18)
                    TextBox_MAXVI19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(18) < min_vi_value(18) Then
                    min_vi_value(18) = vi_array(18)
                    TextBox_MINVI19.Text = Format((vi_array(18) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(19) > max_vi_value(19) Then
                    max_vi_value(19) = vi_array(19)
                    TextBox_MAXVI20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(19) < min_vi_value(19) Then
                    min_vi_value(19) = vi_array(19)
                    TextBox_MINVI20.Text = Format((vi_array(19) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(20) > max_vi_value(20) Then
                    max_vi_value(20) = vi_array(20)
                    TextBox_MAXVI21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(20) < min_vi_value(20) Then
                    min_vi_value(20) = vi_array(20)
                    TextBox_MINVI21.Text = Format((vi_array(20) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(21) > max_vi_value(21) Then
                    max_vi_value(21) = vi_array(21)
                    TextBox_MAXVI22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(21) < min_vi_value(21) Then
                    min_vi_value(21) = vi_array(21)
                    TextBox_MINVI22.Text = Format((vi_array(21) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(22) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(22) < min_vi_value(22) Then
                    min_vi_value(22) = vi_array(22)
                    TextBox_MINVI23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(22) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format((vi_array(22) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If

                If vi_array(23) > max_vi_value(23) Then
                    max_vi_value(23) = vi_array(23)
                    TextBox_MAXVI24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format((vi_array(23) * Val(TextBox_vrange.Text)) / vi_range, "")
                End If
                ' The label shows how far the current statistics cycle has progressed, from 1 up
                ' to calt_all_count - 1.
                Label_calt_count.Text = calt_count
            Else
                ' The count returns to 0 here, so the next call starts a new cycle at 1.
                calt_count = 0
                ' The trimmed average subtracts the channel's max_vi_value and min_vi_value from
                ' the running sum and divides by calt_all_count - 3. That divisor equals the number
                ' of summed samples (calt_all_count - 1) less the two removed values. For example,
                ' with calt_all_count = 10, nine readings summing to 900, a max of 110 and a min of
                ' 90, the raw average is (900 - 200) / 7 = 100, which is then scaled by the
                ' range in TextBox_vrange, as the live values are.
                ' calt_all_count has to be above 3, because at 3 the divisor is zero.
                TextBox_avgvi1.Text = Format(((all_vi_value(0) - max_vi_value(0) - min_vi_value(0)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                ' The order is the sum minus the max minus the min, then the divisor, then the
                ' range scaling. With a sum of 900, max 110, min 90, calt_all_count 10, range 5
                ' and vi_range 10000, this gives 700 / 7 = 100, then 100 * 5 / 10000 = 0.05, shown
                ' in general form.
                TextBox_avgvi2.Text = Format(((all_vi_value(1) - max_vi_value(1) - min_vi_value(1)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                ' The / operator in Visual Basic always divides in floating point, so a remainder
                ' is kept rather than truncated. For example, a trimmed sum of 701 over 7 gives
                ' about 100.142857 before scaling.
                TextBox_avgvi3.Text = Format(((all_vi_value(2) - max_vi_value(2) - min_vi_value(2)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi4.Text = Format(((all_vi_value(3) - max_vi_value(3) - min_vi_value(3)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi5.Text = Format(((all_vi_value(4) - max_vi_value(4) - min_vi_value(4)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi6.Text = Format(((all_vi_value(5) - max_vi_value(5) - min_vi_value(5)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi7.Text = Format(((all_vi_value(6) - max_vi_value(6) - min_vi_value(6)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi8.Text = Format(((all_vi_value(7) - max_vi_value(7) - min_vi_value(7)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi9.Text = Format(((all_vi_value(8) - max_vi_value(8) - min_vi_value(8)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi10.Text = Format(((all_vi_value(9) - max_vi_value(9) - min_vi_value(9)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi11.Text = Format(((all_vi_value(10) - max_vi_value(10) - min_vi_value(10)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi12.Text = Format(((all_vi_value(11) - max_vi_value(11) - min_vi_value(11)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi13.Text = Format(((all_vi_value(12) - max_vi_value(12) - min_vi_value(12)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi14.Text = Format(((all_vi_value(13) - max_vi_value(13) - min_vi_value(13)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi15.Text = Format(((all_vi_value(14) - max_vi_value(14) - min_vi_value(14)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi16.Text = Format(((all_vi_value(15) - max_vi_value(15) - min_vi_value(15)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_avgvi17.Text = Format(((all_vi_value(16) - max_vi_value(16) - min_vi_value(16)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                ' From channel 18 on, the average boxes also use capital names. They resolve to
                ' their controls regardless of case, as the max and min boxes do.
                TextBox_AVGVI18.Text = Format(((all_vi_value(17) - max_vi_value(17) - min_vi_value(17)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_AVGVI19.Text = Format(((all_vi_value(18) - max_vi_value(18) - min_vi_value(18)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_AVGVI20.Text = Format(((all_vi_value(19) - max_vi_value(19) - min_vi_value(19)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                ' TextBoX_AVGVI21, with its capital X, is still matched case-insensitively to its
                ' control, so this line writes channel 21's average like the others.
                TextBoX_AVGVI21.Text = Format(((all_vi_value(20) - max_vi_value(20) - min_vi_value(20)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_AVGVI22.Text = Format(((all_vi_value(21) - max_vi_value(21) - min_vi_value(21)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                TextBox_AVGVI23.Text = Format(((all_vi_value(22) - max_vi_value(22) - min_vi_value(22)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")
                ' Channel 24's average reads index 23, the last index the reset loop below clears.
                ' Every average box is therefore filled from sums that are cleared later in this
                ' same call.
                TextBox_AVGVI24.Text = Format(((all_vi_value(23) - max_vi_value(23) - min_vi_value(23)) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / vi_range, "")


                ' These start values set the bounds for the next cycle. max_vi_value starts at 0
                ' and min_vi_value at 32767, so a max box only changes once a reading exceeds 0,
                ' and a min box only once a reading is below 32767. The max, min and average text
                ' boxes are not cleared here. They keep showing the previous cycle's figures until
                ' a new extreme or average replaces them.
                For i = 0 To 23

                    ' The reset runs only after all 24 averages are written, because the averages
                    ' read max_vi_value, min_vi_value and all_vi_value. Clearing them first would
                    ' make every average (0 - 0 - 32767) divided by the divisor.
                    max_vi_value(i) = 0
                    min_vi_value(i) = 32767
                    ' avg_vi_value is cleared with the others, although this method writes each
                    ' average straight into its text box and never stores it in avg_vi_value.
                    avg_vi_value(i) = 0
                    ' Clearing all_vi_value lets the next cycle's sum start from zero. The
                    ' accumulation loop above only ever adds to it.
                    all_vi_value(i) = 0
                Next

                ' The phase, total, power factor and frequency accumulators are not read or
                ' updated anywhere in this method. They are reset here with the channel arrays so
                ' that every statistics cycle restarts all of them at the same moment. Most
                ' max/min pairs start at -32767 and 32767, while the totals and frequency use
                ' wider start values.
                max_pa_value = -32767
                ' Each per-phase pair starts at -32767 for the max and 32767 for the min. Any
                ' later reading strictly inside that band replaces both values on its first
                ' comparison, wherever that comparison is made.
                min_pa_value = 32767
                avg_pa_value = 0
                all_pa_value = 0
                max_pb_value = -32767
                min_pb_value = 32767
                avg_pb_value = 0
                all_pb_value = 0
                max_pc_value = -32767
                min_pc_value = 32767
                avg_pc_value = 0
                all_pc_value = 0
                max_qa_value = -32767
                min_qa_value = 32767
                avg_qa_value = 0
                all_qa_value = 0
                max_qb_value = -32767
                min_qb_value = 32767
                avg_qb_value = 0
                all_qb_value = 0
                max_qc_value = -32767
                min_qc_value = 32767
                avg_qc_value = 0
                all_qc_value = 0
                ' The p totals start at ten times the per-phase bounds, -327670 and 327670. A
                ' reading anywhere between them exceeds the starting max and undercuts the
                ' starting min.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0
                ' max_s_value starts at 0 rather than at a negative bound. Only a reading above 0
                ' counts as a new maximum, and a reading of exactly 0 leaves the start value in
                ' place.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0
                ' The power-factor pair starts at -20000 and 20000, a narrower band than the
                ' totals. Its average and sum return to 0 like the rest.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                ' Frequency starts with a max of 0 and a min of 500000, so any reading strictly
                ' between them replaces both on its first comparison.
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0
                ' With calt_count back at 0, the next mode-0 call raises it to 1 and begins
                ' summing into the cleared arrays. That call becomes the first sample of the new
                ' cycle.
                calt_count = 0

            End If



        ElseIf flay_receive_static = 1 Then
            ' Mode 1 keeps a running transcript by appending each string with CR LF. It leaves the
            ' counter, channel values and statistics untouched.
            TextBoxRecieve.Text = TextBoxRecieve.Text & str & Chr(13) & Chr(10)

        ElseIf flay_receive_static = 2 Then

        ElseIf flay_receive_static = 3 Then


        End If

    End Sub


#End Region

End Class
