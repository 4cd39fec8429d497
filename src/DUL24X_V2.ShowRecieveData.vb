Imports System.IO.Ports
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Data.OleDb


Partial Public Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one received frame according to flay_receive_static. Mode 0 shows the frame, scaled
    ''' readings and calibration statistics. Mode 1 appends the raw frame to the receive box. Mode 2
    ''' shows the per-channel frequencies. Mode 3 does nothing. vi_array and F must already hold the
    ''' values decoded from this frame before the call.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)

        ' Only mode 0 replaces the receive box and advances receive_data_count, so frames shown in
        ' the other modes are not counted.
        If flay_receive_static = 0 Then
            ' The box is overwritten with the whole frame on every mode-0 call, so it shows only
            ' the latest frame. Mode 1 below appends instead. After a switch between modes, the
            ' text the previous mode wrote stays until the next mode-0 frame replaces it.
            TextBoxRecieve.Text = str
            ' receive_data_count is the running total of mode-0 frames and is also the sequence
            ' number in the log line below. A log entry numbered 5 is therefore the fifth frame
            ' shown in this mode, not the fifth frame received overall.
            receive_data_count += 1
            ' The integer is assigned straight to a string property and relies on Visual Basic's
            ' implicit number-to-text conversion, so a count of 12 shows as 12.
            TextBox_receive_count.Text = receive_data_count


            ' The log is written only while the fifth tab is selected and flay_receive_arer is 55.
            ' Frames that arrive at other times are not added afterwards.
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then
                ' Hour, minute and second are joined without zero padding, so 09:05:03 appears as
                ' 9:5:3.
                RichTextBox_receive.Text &= "接收:" & "第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If

            ' The number of decimals falls as the entered range grows, which keeps the digit count
            ' roughly constant. For example, a range of 5 with a raw reading of half of vi_range
            ' shows 2.5000, while a range of 500 with the same raw reading shows 250.00. Val
            ' returns 0 for empty or non-numeric text, so that case lands in this branch and every
            ' channel reads 0.0000.
            If Val(TextBox_vrange.Text) < 10 Then
                ' Raw readings are scaled linearly: vi_array(n) / vi_range is the fraction of full
                ' scale, and the result is that fraction times the entered range. Every branch
                ' below uses this same formula and differs only in the format string.
                TextBox_VI1.Text = Format(vi_array(0) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                ' vi_array index n feeds the box numbered n + 1, so vi_array(1) lands in
                ' TextBox_VI2 and vi_array(23) in TextBox_vi24; keep this pairing if a box is
                ' added or renamed. A negative entered range such as -50 also passes the < 10
                ' test, so it is printed with four decimals and every reading changes sign.
                TextBox_VI2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_VI3.Text = Format(vi_array(2) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi4.Text = Format(vi_array(3) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi5.Text = Format(vi_array(4) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_Vi6.Text = Format(vi_array(5) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_Vi7.Text = Format(vi_array(6) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_Vi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi9.Text = Format(vi_array(8) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi10.Text = Format(vi_array(9) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi11.Text = Format(vi_array(10) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi12.Text = Format(vi_array(11) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi13.Text = Format(vi_array(12) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi14.Text = Format(vi_array(13) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi15.Text = Format(vi_array(14) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi16.Text = Format(vi_array(15) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi17.Text = Format(vi_array(16) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi18.Text = Format(vi_array(17) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi19.Text = Format(vi_array(18) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi20.Text = Format(vi_array(19) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi21.Text = Format(vi_array(20) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi22.Text = Format(vi_array(21) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                TextBox_vi23.Text = Format(vi_array(22) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
                ' The pattern rounds to four decimals, so a scaled value of 1.23456 shows as
                ' 1.2346.
                TextBox_vi24.Text = Format(vi_array(23) * Val(TextBox_vrange.Text) / vi_range, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then
                ' Ranges from 10 up to but not including 100 keep three decimals, and an entry of
                ' exactly 10 lands here. With a range of 50 and a raw reading of one quarter of
                ' vi_range, 50 / 4 shows as 12.500.
                TextBox_VI1.Text = Format(vi_array(0) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_VI2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_VI3.Text = Format(vi_array(2) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi4.Text = Format(vi_array(3) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi5.Text = Format(vi_array(4) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_Vi6.Text = Format(vi_array(5) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_Vi7.Text = Format(vi_array(6) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_Vi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi9.Text = Format(vi_array(8) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi10.Text = Format(vi_array(9) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi11.Text = Format(vi_array(10) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi12.Text = Format(vi_array(11) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi13.Text = Format(vi_array(12) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi14.Text = Format(vi_array(13) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi15.Text = Format(vi_array(14) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi16.Text = Format(vi_array(15) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi17.Text = Format(vi_array(16) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi18.Text = Format(vi_array(17) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi19.Text = Format(vi_array(18) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi20.Text = Format(vi_array(19) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi21.Text = Format(vi_array(20) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi22.Text = Format(vi_array(21) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi23.Text = Format(vi_array(22) * Val(TextBox_vrange.Text) / vi_range, "0.000")
                TextBox_vi24.Text = Format(vi_array(23) * Val(TextBox_vrange.Text) / vi_range, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                ' Ranges from 100 up to but not including 1000 keep two decimals, so a range of
                ' 500 with a raw reading one tenth of vi_range shows 50.00. A range of exactly 100
                ' falls here rather than in the branch above, because every test uses strict
                ' less-than.
                TextBox_VI1.Text = Format(vi_array(0) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_VI2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_VI3.Text = Format(vi_array(2) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi4.Text = Format(vi_array(3) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi5.Text = Format(vi_array(4) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_Vi6.Text = Format(vi_array(5) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_Vi7.Text = Format(vi_array(6) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_Vi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi9.Text = Format(vi_array(8) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi10.Text = Format(vi_array(9) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi11.Text = Format(vi_array(10) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi12.Text = Format(vi_array(11) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi13.Text = Format(vi_array(12) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi14.Text = Format(vi_array(13) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi15.Text = Format(vi_array(14) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi16.Text = Format(vi_array(15) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi17.Text = Format(vi_array(16) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi18.Text = Format(vi_array(17) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi19.Text = Format(vi_array(18) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi20.Text = Format(vi_array(19) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi21.Text = Format(vi_array(20) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi22.Text = Format(vi_array(21) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi23.Text = Format(vi_array(22) * Val(TextBox_vrange.Text) / vi_range, "0.00")
                TextBox_vi24.Text = Format(vi_array(23) * Val(TextBox_vrange.Text) / vi_range, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                ' Ranges from 1000 up to but not including 10000 keep one decimal, so a raw
                ' reading equal to vi_range with a range of 2000 shows 2000.0.
                TextBox_VI1.Text = Format(vi_array(0) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_VI2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_VI3.Text = Format(vi_array(2) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi4.Text = Format(vi_array(3) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi5.Text = Format(vi_array(4) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_Vi6.Text = Format(vi_array(5) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_Vi7.Text = Format(vi_array(6) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_Vi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi9.Text = Format(vi_array(8) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi10.Text = Format(vi_array(9) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi11.Text = Format(vi_array(10) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi12.Text = Format(vi_array(11) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi13.Text = Format(vi_array(12) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi14.Text = Format(vi_array(13) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi15.Text = Format(vi_array(14) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi16.Text = Format(vi_array(15) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi17.Text = Format(vi_array(16) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi18.Text = Format(vi_array(17) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi19.Text = Format(vi_array(18) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi20.Text = Format(vi_array(19) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi21.Text = Format(vi_array(20) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi22.Text = Format(vi_array(21) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi23.Text = Format(vi_array(22) * Val(TextBox_vrange.Text) / vi_range, "0.0")
                TextBox_vi24.Text = Format(vi_array(23) * Val(TextBox_vrange.Text) / vi_range, "0.0")
            Else
                ' Ranges of 10000 and above are rounded to whole units by the "0" pattern. For
                ' example, a range of 20000 with a raw reading one third of vi_range gives
                ' 6666.67, which is displayed as 6667.
                TextBox_VI1.Text = Format(vi_array(0) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_VI2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_VI3.Text = Format(vi_array(2) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi4.Text = Format(vi_array(3) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi5.Text = Format(vi_array(4) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_Vi6.Text = Format(vi_array(5) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_Vi7.Text = Format(vi_array(6) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_Vi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi9.Text = Format(vi_array(8) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi10.Text = Format(vi_array(9) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi11.Text = Format(vi_array(10) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi12.Text = Format(vi_array(11) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi13.Text = Format(vi_array(12) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi14.Text = Format(vi_array(13) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi15.Text = Format(vi_array(14) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi16.Text = Format(vi_array(15) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi17.Text = Format(vi_array(16) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi18.Text = Format(vi_array(17) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi19.Text = Format(vi_array(18) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi20.Text = Format(vi_array(19) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi21.Text = Format(vi_array(20) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi22.Text = Format(vi_array(21) * Val(TextBox_vrange.Text) / vi_range, "0")
                TextBox_vi23.Text = Format(vi_array(22) * Val(TextBox_vrange.Text) / vi_range, "0")
                ' Each live box is rewritten on every mode-0 frame, whatever the calibration
                ' counter is doing, so the readings above keep updating while a run collects
                ' samples.
                TextBox_vi24.Text = Format(vi_array(23) * Val(TextBox_vrange.Text) / vi_range, "0")
            End If
            ' One frame is one calibration sample. The counter runs only in mode 0, so frames
            ' received in other modes do not shorten or extend a run.
            calt_count += 1

            ' calt_count is raised before this test, so with calt_all_count = 10 frames 1 to 9 are
            ' summed and checked for extremes, and frame 10 only prints the averages and starts a
            ' new run without adding its own reading.
            If (calt_count < calt_all_count) Then
                ' The sums hold raw, unscaled readings, and scaling by TextBox_irange happens only
                ' when the averages are printed. Changing that box partway through a run therefore
                ' rescales the whole run's average, not just the later samples.
                For a As Integer = 0 To 24
                    ' Summing happens before the extreme checks, so when the run ends each sum
                    ' already contains every reading that set a max or min.
                    all_vi_value(a) = all_vi_value(a) + vi_array(a)
                Next
                ' A max or min box is rewritten only when a frame sets a new extreme. After a
                ' reset the boxes keep the previous run's text until a reading beats the starting
                ' values.
                If (vi_array(0) > max_vi_value(0)) Then
                    ' Extremes are compared in raw units, and only the displayed text is scaled,
                    ' using TextBox_irange rather than the TextBox_vrange used for the live boxes.
                    ' With irange 5, a new raw maximum equal to vi_range shows as 5 in the max
                    ' box.
                    max_vi_value(0) = vi_array(0)
                    ' An empty format string gives general number formatting, so the max, min and
                    ' average boxes are not rounded to the fixed decimals used for the live
                    ' readings.
                    TextBox_maxvi1.Text = Format(vi_array(0) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' The min test is a separate If rather than ElseIf, so one sample can set both
                ' extremes. Right after a reset, a raw reading of 100 beats max 0 and min 32767 at
                ' once, and both boxes then show that reading.
                If (vi_array(0) < min_vi_value(0)) Then
                    min_vi_value(0) = vi_array(0)
                    TextBox_minvi1.Text = Format(vi_array(0) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' Each later channel repeats the same pair of tests with its own index and boxes,
                ' so one channel's max and min never interact with another channel's values.
                If (vi_array(1) > max_vi_value(1)) Then
                    max_vi_value(1) = vi_array(1)
                    TextBox_maxvi2.Text = Format(vi_array(1) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(1) < min_vi_value(1)) Then
                    min_vi_value(1) = vi_array(1)
                    TextBox_minvi2.Text = Format(vi_array(1) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(2) > max_vi_value(2)) Then
                    max_vi_value(2) = vi_array(2)
                    TextBox_maxvi3.Text = Format(vi_array(2) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(2) < min_vi_value(2)) Then
                    min_vi_value(2) = vi_array(2)
                    TextBox_minvi3.Text = Format(vi_array(2) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(3) > max_vi_value(3)) Then
                    max_vi_value(3) = vi_array(3)
                    TextBox_maxvi4.Text = Format(vi_array(3) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(3) < min_vi_value(3)) Then
                    min_vi_value(3) = vi_array(3)
                    TextBox_minvi4.Text = Format(vi_array(3) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(4) > max_vi_value(4)) Then
                    max_vi_value(4) = vi_array(4)
                    TextBox_maxvi5.Text = Format(vi_array(4) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(4) < min_vi_value(4)) Then
                    min_vi_value(4) = vi_array(4)
                    TextBox_minvi5.Text = Format(vi_array(4) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(5) > max_vi_value(5)) Then
                    max_vi_value(5) = vi_array(5)
                    TextBox_maxvi6.Text = Format(vi_array(5) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(5) < min_vi_value(5)) Then
                    min_vi_value(5) = vi_array(5)
                    TextBox_minvi6.Text = Format(vi_array(5) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(6) > max_vi_value(6)) Then
                    max_vi_value(6) = vi_array(6)
                    TextBox_maxvi7.Text = Format(vi_array(6) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(6) < min_vi_value(6)) Then
                    min_vi_value(6) = vi_array(6)
                    TextBox_minvi7.Text = Format(vi_array(6) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(7) > max_vi_value(7)) Then
                    max_vi_value(7) = vi_array(7)
                    TextBox_maxvi8.Text = Format(vi_array(7) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(7) < min_vi_value(7)) Then
                    min_vi_value(7) = vi_array(7)
                    TextBox_minvi8.Text = Format(vi_array(7) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(8) > max_vi_value(8)) Then
                    max_vi_value(8) = vi_array(8)
                    TextBox_maxvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(8) < min_vi_value(8)) Then
                    min_vi_value(8) = vi_array(8)
                    TextBox_minvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(9) > max_vi_value(9)) Then
                    max_vi_value(9) = vi_array(9)
                    TextBox_maxvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(9) < min_vi_value(9)) Then
                    min_vi_value(9) = vi_array(9)
                    TextBox_minvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(10) > max_vi_value(10)) Then
                    max_vi_value(10) = vi_array(10)
                    TextBox_maxvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(10) < min_vi_value(10)) Then
                    min_vi_value(10) = vi_array(10)
                    TextBox_minvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(11) > max_vi_value(11)) Then
                    max_vi_value(11) = vi_array(11)
                    TextBox_maxvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(11) < min_vi_value(11)) Then
                    min_vi_value(11) = vi_array(11)
                    TextBox_minvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(12) > max_vi_value(12)) Then
                    max_vi_value(12) = vi_array(12)
                    TextBox_maxvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(12) < min_vi_value(12)) Then
                    min_vi_value(12) = vi_array(12)
                    TextBox_minvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(13) > max_vi_value(13)) Then
                    max_vi_value(13) = vi_array(13)
                    TextBox_maxvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(13) < min_vi_value(13)) Then
                    min_vi_value(13) = vi_array(13)
                    TextBox_minvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(14) > max_vi_value(14)) Then
                    max_vi_value(14) = vi_array(14)
                    TextBox_maxvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(14) < min_vi_value(14)) Then
                    min_vi_value(14) = vi_array(14)
                    TextBox_minvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(15) > max_vi_value(15)) Then
                    max_vi_value(15) = vi_array(15)
                    TextBox_maxvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(15) < min_vi_value(15)) Then
                    min_vi_value(15) = vi_array(15)
                    TextBox_minvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(16) > max_vi_value(16)) Then
                    max_vi_value(16) = vi_array(16)
                    TextBox_maxvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(16) < min_vi_value(16)) Then
                    min_vi_value(16) = vi_array(16)
                    TextBox_minvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' From channel 18 onward the boxes are named in capitals. Visual Basic identifiers
                ' are not case-sensitive, so these refer to the same controls whatever case they
                ' were declared with.
                If (vi_array(17) > max_vi_value(17)) Then
                    max_vi_value(17) = vi_array(17)
                    TextBox_MAXVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(17) < min_vi_value(17)) Then
                    min_vi_value(17) = vi_array(17)
                    TextBox_MINVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(18) > max_vi_value(18)) Then
                    max_vi_value(18) = vi_array(18)
                    TextBox_MAXVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(18) < min_vi_value(18)) Then
                    min_vi_value(18) = vi_array(18)
                    TextBox_MINVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(19) > max_vi_value(19)) Then
                    max_vi_value(19) = vi_array(19)
                    TextBox_MAXVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(19) < min_vi_value(19)) Then
                    min_vi_value(19) = vi_array(19)
                    TextBox_MINVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(20) > max_vi_value(20)) Then
                    max_vi_value(20) = vi_array(20)
                    TextBox_MAXVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(20) < min_vi_value(20)) Then
                    min_vi_value(20) = vi_array(20)
                    TextBox_MINVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(21) > max_vi_value(21)) Then
                    max_vi_value(21) = vi_array(21)
                    TextBox_MAXVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(21) < min_vi_value(21)) Then
                    min_vi_value(21) = vi_array(21)
                    TextBox_MINVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(22) > max_vi_value(22)) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(22) < min_vi_value(22)) Then
                    min_vi_value(22) = vi_array(22)
                    TextBox_MINVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(22) > max_vi_value(22)) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If (vi_array(23) < min_vi_value(23)) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Channel 24 keeps its statistics at index 23 of the max, min and sum arrays, the
                ' highest index the extreme checks use.
                If (vi_array(23) > max_vi_value(23)) Then
                    max_vi_value(23) = vi_array(23)
                    TextBox_MAXVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If (vi_array(23) < min_vi_value(23)) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' The label shows progress only while samples are being collected. It is not
                ' updated on the frame that prints the averages.
                Label_calt_count.Text = calt_count
            Else
                ' Clearing the counter here and at the end of the reset means the next frame
                ' begins a new run at 1.
                calt_count = 0

                ' The divisor is the number of summed frames (calt_all_count - 1) less the two
                ' values taken back out of the sum. calt_all_count must be above 3 for it to be
                ' positive; at 3 it is zero.
                TextBox_avgvi1.Text = Format((all_vi_value(0) - max_vi_value(0) - max_vi_value(0)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' With calt_all_count = 10 the divisor is 7. If channel 2's nine summed raw
                ' readings total 900 and its max is 120, the numerator is 900 - 120 - 120 = 660
                ' and the raw result is 660 / 7, about 94.29. That figure is then multiplied by
                ' irange and divided by vi_range, and the general format prints the full double,
                ' for example 94.2857142857143 when irange equals vi_range.
                TextBox_avgvi2.Text = Format((all_vi_value(1) - max_vi_value(1) - max_vi_value(1)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi3.Text = Format((all_vi_value(2) - max_vi_value(2) - max_vi_value(2)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi4.Text = Format((all_vi_value(3) - max_vi_value(3) - max_vi_value(3)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi5.Text = Format((all_vi_value(4) - max_vi_value(4) - max_vi_value(4)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi6.Text = Format((all_vi_value(5) - max_vi_value(5) - max_vi_value(5)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi7.Text = Format((all_vi_value(6) - max_vi_value(6) - max_vi_value(6)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi8.Text = Format((all_vi_value(7) - max_vi_value(7) - max_vi_value(7)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi9.Text = Format((all_vi_value(8) - max_vi_value(8) - max_vi_value(8)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi10.Text = Format((all_vi_value(9) - max_vi_value(9) - max_vi_value(9)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi11.Text = Format((all_vi_value(10) - max_vi_value(10) - max_vi_value(10)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi12.Text = Format((all_vi_value(11) - max_vi_value(11) - max_vi_value(11)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi13.Text = Format((all_vi_value(12) - max_vi_value(12) - max_vi_value(12)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi14.Text = Format((all_vi_value(13) - max_vi_value(13) - max_vi_value(13)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi15.Text = Format((all_vi_value(14) - max_vi_value(14) - max_vi_value(14)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi16.Text = Format((all_vi_value(15) - max_vi_value(15) - max_vi_value(15)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi17.Text = Format((all_vi_value(16) - max_vi_value(16) - max_vi_value(16)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI18.Text = Format((all_vi_value(17) - max_vi_value(17) - max_vi_value(17)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI19.Text = Format((all_vi_value(18) - max_vi_value(18) - max_vi_value(18)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI20.Text = Format((all_vi_value(19) - max_vi_value(19) - max_vi_value(19)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBoX_AVGVI21.Text = Format((all_vi_value(20) - max_vi_value(20) - max_vi_value(20)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI22.Text = Format((all_vi_value(21) - max_vi_value(21) - max_vi_value(21)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI23.Text = Format((all_vi_value(22) - max_vi_value(22) - max_vi_value(22)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' This is the last average, and the sums and extremes are cleared only after it.
                ' The averages must come before the reset loop; computed after it, each box would
                ' show (0 - 0 - 0) divided by the divisor, which is 0.
                TextBox_AVGVI24.Text = Format((all_vi_value(23) - max_vi_value(23) - max_vi_value(23)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")

                ' Starting a new run: max starts at 0 and min at 32767, so the first reading of
                ' the run replaces min if it is below 32767 and replaces max only if it is above
                ' 0.
                For b As Integer = 0 To 23
                    ' The loop covers indices 0 to 23, the 24 channels that have max, min and
                    ' average boxes. Because max restarts at 0, a channel whose readings stay at
                    ' or below 0 for a whole run keeps max at 0, so nothing is taken back out of
                    ' its sum when its average is printed.
                    max_vi_value(b) = 0
                    min_vi_value(b) = 32767
                    ' avg_vi_value is cleared here, but the averages above are computed directly
                    ' from all_vi_value, so this method never reads it.
                    avg_vi_value(b) = 0
                    ' Clearing the sums keeps each run independent. Without it, the next run's
                    ' average would include every earlier run's readings while the divisor stayed
                    ' the same.
                    all_vi_value(b) = 0
                Next
                ' The power, power-factor and frequency statistics share this run counter and are
                ' reset together with the channel statistics, even though this method does not
                ' accumulate them.
                max_pa_value = -32767
                ' Unlike the channel maxima, these maxima start at -32767. A first sample of, say,
                ' -200 therefore still replaces both the max and the min.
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

                ' The three q groups use the same starting pair as the p groups, -32767 for max
                ' and 32767 for min, and their sums and averages start at 0.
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
                ' The combined p bounds are ten times wider than the per-group ones, ±327670, so a
                ' first sample anywhere between them replaces both extremes.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0
                ' max_s_value starts at 0, like the channel maxima, so only a positive sample
                ' raises it, while its min starts at 327670.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0
                ' The power-factor bounds are ±20000, so any first sample strictly inside that
                ' span replaces both extremes.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                ' The frequency max starts at 0 and the min at 500000, so a first sample of 501
                ' replaces both.
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0
                calt_count = 0

            End If
        ElseIf flay_receive_static = 1 Then
            ' In this mode frames are appended one per line rather than replacing the box. The
            ' scaled readings and statistics are left untouched.
            TextBoxRecieve.Text &= str & vbCrLf
        ElseIf flay_receive_static = 2 Then
            ' Frequencies arrive in tenths and are shown with one decimal, so F(0) = 501 is
            ' displayed as 50.1.
            TextBox_F1.Text = Format(F(0) / 10, "0.0")
            ' Visual Basic's / operator divides in floating point, so the tenth digit is kept;
            ' integer division with \ would turn 501 into 50 and show 50.0. F(1) feeds TextBox_F2,
            ' the same index-plus-one pairing the readings use.
            TextBox_F2.Text = Format(F(1) / 10, "0.0")
            TextBox_F3.Text = Format(F(2) / 10, "0.0")
            TextBox_F4.Text = Format(F(3) / 10, "0.0")
            TextBox_F5.Text = Format(F(4) / 10, "0.0")
            TextBox_F6.Text = Format(F(5) / 10, "0.0")
            TextBox_F7.Text = Format(F(6) / 10, "0.0")
            TextBox_F8.Text = Format(F(7) / 10, "0.0")
            TextBox_F9.Text = Format(F(8) / 10, "0.0")
            TextBox_F10.Text = Format(F(9) / 10, "0.0")
            TextBox_F11.Text = Format(F(10) / 10, "0.0")
            TextBox_F12.Text = Format(F(11) / 10, "0.0")
            TextBox_F13.Text = Format(F(12) / 10, "0.0")
            TextBox_F14.Text = Format(F(13) / 10, "0.0")
            TextBox_F15.Text = Format(F(14) / 10, "0.0")
            TextBox_F16.Text = Format(F(15) / 10, "0.0")
            TextBox_F17.Text = Format(F(16) / 10, "0.0")
            TextBox_F18.Text = Format(F(17) / 10, "0.0")
            TextBox_F19.Text = Format(F(18) / 10, "0.0")
            TextBox_F20.Text = Format(F(19) / 10, "0.0")
            TextBox_F21.Text = Format(F(20) / 10, "0.0")
            TextBox_F22.Text = Format(F(21) / 10, "0.0")
            TextBox_F23.Text = Format(F(22) / 10, "0.0")
            TextBox_F23.Text = Format(F(22) / 10, "0.0")
            ' F(23), the last frequency, goes to TextBox_F24. This mode updates only the frequency
            ' boxes, and the receive box, counters and calibration statistics keep whatever
            ' earlier frames left in them. A flay_receive_static value of 3, or any value outside
            ' 0 to 3, leaves the form unchanged.
            TextBox_F24.Text = Format(F(23) / 10, "0.0")
        ElseIf flay_receive_static = 3 Then
        End If

    End Sub

End Class
