Partial Public Class DUL24X_V5
    Inherits Form

    ''' <summary>
    ''' Handles one received frame according to flay_receive_static. Mode 0 shows the frame, scales
    ''' the 24 channel readings, and gathers the windowed max, min and average. Mode 1 appends the
    ''' raw frame text.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' The locals are declared without initializers, so each call starts them at 0. i walks the
        ' 24 display blocks in order, v_i and i_i fill the two parts of RANG_VALUE, j drives the
        ' summing loop and k the reset loop. None of them carries state between frames; that state
        ' lives in class fields.
        Dim i, v_i, i_i, j, k As Integer
        ' Mode 0 replaces the receive box with the latest frame and updates the channel values and
        ' statistics. Mode 1 only appends the raw frame. Modes 2 and 3 do nothing.
        If (flay_receive_static = 0) Then
            ' Setting Text replaces the box contents, so mode 0 shows only the newest frame. Any
            ' history appended while the form was in mode 1 is discarded by the first frame
            ' handled after switching back to mode 0.
            TextBoxRecieve.Text = str
            ' Only frames handled in mode 0 are counted. The same count numbers the entries in the
            ' monitor log.
            receive_data_count += 1
            ' The Integer count reaches Text through VB's implicit conversion to String, which
            ' compiles only while Option Strict is off. The count is a field, so it keeps rising
            ' across calls.
            TextBox_receive_count.Text = receive_data_count
            ' A frame is logged only when tab index 4 is selected and flay_receive_arer is 55. The
            ' RichTextBox text is rebuilt by concatenation on every logged frame, so it grows for
            ' as long as logging continues. Hour, minute and second are not zero-padded, so
            ' 9:05:03 is written as "9:5:3".
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then
                ' VB's And evaluates both conditions on every frame. Now is read three separate
                ' times, so the hour, minute and second come from three clock reads. Each entry is
                ' the fixed prefix, the count, two spaces, the time, one space, the frame and
                ' CRLF. Frame 12 received at 14:30:07 logs its time as "14:30:7".
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If
            ' The first v_channal entries of RANG_VALUE take the voltage range, and the i_channal
            ' entries after them take the current range. With v_channal = 8 and i_channal = 16,
            ' indices 0 to 7 get the voltage range and 8 to 23 get the current range. Entries past
            ' v_channal + i_channal keep their earlier values. The text boxes are read on every
            ' frame, so an edited range takes effect on the next reading.
            If (v_channal > 0) Then '用实际量程替换A通道的标识及计算值
                ' Every entry in this part receives the same value, and Val parses the text box
                ' again on each pass. With v_channal = 3, indices 0, 1 and 2 are written, and
                ' index 3 onward is left for the loop below.
                For v_i = 0 To (v_channal - 1)
                    ' Val reads only the leading number of the text, so "10V" gives 10 and text
                    ' that does not start with a number gives 0. A range of 0 makes the displayed
                    ' channel value 0.
                    RANG_VALUE(v_i) = Val(TextBox_vrange.Text)
                Next
            End If
            ' When i_channal is 0 or negative, nothing from index v_channal onward is rewritten on
            ' this frame.
            If (i_channal > 0) Then ' 同上替换B通道的标识及计算值
                ' The upper bound is v_channal + i_channal - 1, so RANG_VALUE must hold at least
                ' that many entries. The display below reads indices 0 to 23 whatever the channel
                ' counts are.
                For i_i = v_channal To (i_channal + (v_channal - 1))
                    ' The loop starts at v_channal itself, so the current-range entries begin
                    ' right after the voltage ones with no overlap or gap. With v_channal = 4 and
                    ' i_channal = 2, it writes indices 4 and 5 and leaves 6 onward as they were.
                    RANG_VALUE(i_i) = Val(TextBox_irange.Text)
                Next
            End If
            ' Each block below reads vi_array(i) and RANG_VALUE(i), then i steps by one. Text
            ' boxes 1 to 24 therefore map to indices 0 to 23 strictly in this order, and both
            ' arrays need at least 24 entries.
            i = 0
            ' Displayed value = raw reading * range / vi_range. The number of decimals shrinks as
            ' the range grows, so the shown digit count stays about the same. If vi_range were
            ' 10000, a raw 5000 on range 250 would show "125.00", and on range 5 it would show
            ' "2.5000". A range of exactly 10 falls into the three-decimal branch because each
            ' test uses "<".
            If RANG_VALUE(i) < 10 Then
                ' Below 10 the value gets four decimals. VB's / operator divides without integer
                ' truncation, so a raw 3 on range 5 with vi_range 10000 still shows "0.0015". A
                ' negative reading keeps its sign: raw -2000 on range 5 shows "-1.0000".
                TextBox_VI1.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                ' From 10 up to but not including 100 the value gets three decimals. Raw 5000 on
                ' range 50 with vi_range 10000 gives 25 and shows "25.000".
                TextBox_VI1.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                ' From 100 up to but not including 1000 the value gets two decimals. Raw 2500 on
                ' range 400 with vi_range 10000 gives 100 and shows "100.00".
                TextBox_VI1.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                ' From 1000 up to but not including 10000 the value gets one decimal. Raw 5000 on
                ' range 2500 with vi_range 10000 gives 1250 and shows "1250.0".
                TextBox_VI1.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                ' A range of 10000 or more shows whole numbers only. Raw 3 on range 10000 with
                ' vi_range 10000 shows "3", and the "0" pattern rounds any fraction away.
                TextBox_VI1.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 1, so the next block reads vi_array(1) and RANG_VALUE(1) for box 2.
            i = i + 1
            ' Same decimal ladder as channel 1. Moving a block or dropping an "i = i + 1" shifts
            ' every later box onto the wrong channel.
            If RANG_VALUE(i) < 10 Then
                ' The decimal count is chosen per channel from that channel's own RANG_VALUE
                ' entry. Two adjacent boxes can therefore show different precision when one takes
                ' the voltage range and the next takes the current range.
                TextBox_VI2.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_VI2.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_VI2.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_VI2.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_VI2.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 2 for box 3.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                ' Box 3 is TextBox_VI3 at index 2. From block to block, only the box name and the
                ' index in use change.
                TextBox_VI3.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_VI3.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_VI3.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_VI3.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_VI3.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 3 for box 4.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                ' Control names change case from here on, as in TextBox_vi4, TextBox_Vi6 and
                ' TextBox_vi9. VB identifiers are case-insensitive, so only the spelling has to
                ' match the form's control names.
                TextBox_vi4.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi4.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi4.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi4.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi4.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 4 for box 5.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi5.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi5.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi5.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi5.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi5.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                ' TextBox_Vi6 gets index 5. With v_channal = 8, boxes 1 to 8 all use the
                ' voltage-range entry, so they share one decimal count.
                TextBox_Vi6.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_Vi6.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_Vi6.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_Vi6.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_Vi6.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 6 for box 7.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_Vi7.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_Vi7.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_Vi7.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_Vi7.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_Vi7.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_Vi8.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_Vi8.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_Vi8.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_Vi8.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_Vi8.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 8. With v_channal = 8, this is the first index filled from TextBox_irange,
            ' so box 9 can switch to a different decimal count than box 8.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi9.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi9.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi9.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi9.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi9.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi10.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi10.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi10.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi10.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi10.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 10 for box 11.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi11.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi11.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi11.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi11.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi11.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi12.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi12.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi12.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi12.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi12.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 12 for box 13. The boxes still follow the indices one to one, with box n
            ' showing index n - 1.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi13.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi13.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi13.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi13.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi13.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi14.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi14.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi14.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi14.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi14.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi15.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi15.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi15.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi15.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi15.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                ' Box 16 at index 15 uses the current-range entry when v_channal = 8 and i_channal
                ' = 16, as do all boxes from 9 to 24.
                TextBox_vi16.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi16.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi16.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi16.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi16.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 16 for box 17.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi17.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi17.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi17.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi17.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi17.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi18.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi18.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi18.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi18.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi18.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi19.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi19.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi19.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi19.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi19.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi20.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi20.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi20.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi20.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi20.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 20 for box 21.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi21.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi21.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi21.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi21.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi21.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi22.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi22.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi22.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi22.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi22.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                TextBox_vi23.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi23.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi23.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi23.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi23.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If
            ' i becomes 23 for box 24, the last index read for display. It is not advanced again,
            ' and the statistics section below uses fixed indices instead of i.
            i = i + 1
            If RANG_VALUE(i) < 10 Then
                ' If RANG_VALUE or vi_array held fewer than 24 entries, an index error would
                ' surface in this block, after boxes 1 to 23 have already been updated for this
                ' frame.
                TextBox_vi24.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0000")
            ElseIf RANG_VALUE(i) < 100 Then
                TextBox_vi24.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.000")
            ElseIf RANG_VALUE(i) < 1000 Then
                TextBox_vi24.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.00")
            ElseIf RANG_VALUE(i) < 10000 Then
                TextBox_vi24.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0.0")
            Else
                TextBox_vi24.Text = Format(vi_array(i) * RANG_VALUE(i) / vi_range, "0")
            End If


            ' calt_count counts frames in the current statistics window. Frames are accumulated
            ' only while calt_count stays below calt_all_count, and the frame that reaches
            ' calt_all_count is not accumulated but publishes the averages and resets. With
            ' calt_all_count = 10, frames 1 to 9 add to the sums and extremes, and frame 10
            ' publishes.
            calt_count = calt_count + 1
            ' calt_count is at least 1 by now, so a calt_all_count of 1 or less sends every frame
            ' to the publish branch and nothing is ever accumulated. With calt_all_count = 2, only
            ' one frame per window is summed.
            If (calt_count < calt_all_count) Then
                ' This sums indices 0 to 24, so vi_array and all_vi_value need at least 25
                ' elements.
                For j = 0 To 24
                    ' The sums stay in raw units and are scaled only when the window closes. A
                    ' range edited mid-window therefore scales the whole sum by the new value.
                    all_vi_value(j) += vi_array(j)
                Next j
                ' After a reset the maximum starts at 0 and the minimum at 32767. A channel whose
                ' readings stay at or below 0 never updates its max box in that window, and one
                ' whose readings stay at or above 32767 never updates its min box. These boxes are
                ' not cleared at reset, so they keep the previous window's text until a new
                ' extreme replaces it.
                If vi_array(0) > max_vi_value(0) Then
                    ' The stored maximum stays in raw units, and only the text box sees the scaled
                    ' value, so later comparisons are unaffected by range edits.
                    max_vi_value(0) = vi_array(0)
                    ' Scaling here reads TextBox_irange rather than RANG_VALUE. The text is parsed
                    ' again on each update, so the box shows the value at the range in force when
                    ' that extreme arrived.
                    TextBox_maxvi1.Text = Format(vi_array(0) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' The min test does not depend on the max test. In a fresh window, a first reading
                ' of 500 is above 0 and below 32767, so it updates both boxes at once.
                If vi_array(0) < min_vi_value(0) Then
                    min_vi_value(0) = vi_array(0)
                    TextBox_minvi1.Text = Format(vi_array(0) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Channel 2 repeats the pattern at index 1. Each pair of tests touches only its
                ' own array slot and its own two boxes, so the order of these channel blocks does
                ' not matter, unlike the display blocks above.
                If vi_array(1) > max_vi_value(1) Then
                    max_vi_value(1) = vi_array(1)
                    TextBox_maxvi2.Text = Format(vi_array(1) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(1) < min_vi_value(1) Then
                    min_vi_value(1) = vi_array(1)
                    TextBox_minvi2.Text = Format(vi_array(1) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(2) > max_vi_value(2) Then
                    max_vi_value(2) = vi_array(2)
                    TextBox_maxvi3.Text = Format(vi_array(2) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(2) < min_vi_value(2) Then
                    min_vi_value(2) = vi_array(2)
                    TextBox_minvi3.Text = Format(vi_array(2) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(3) > max_vi_value(3) Then
                    max_vi_value(3) = vi_array(3)
                    TextBox_maxvi4.Text = Format(vi_array(3) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(3) < min_vi_value(3) Then
                    min_vi_value(3) = vi_array(3)
                    TextBox_minvi4.Text = Format(vi_array(3) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Index 4 feeds the fifth max and min boxes. In this section the box number is
                ' always the index plus one.
                If vi_array(4) > max_vi_value(4) Then
                    max_vi_value(4) = vi_array(4)
                    TextBox_maxvi5.Text = Format(vi_array(4) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(4) < min_vi_value(4) Then
                    min_vi_value(4) = vi_array(4)
                    TextBox_minvi5.Text = Format(vi_array(4) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(5) > max_vi_value(5) Then
                    max_vi_value(5) = vi_array(5)
                    TextBox_maxvi6.Text = Format(vi_array(5) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(5) < min_vi_value(5) Then
                    min_vi_value(5) = vi_array(5)
                    TextBox_minvi6.Text = Format(vi_array(5) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(6) > max_vi_value(6) Then
                    max_vi_value(6) = vi_array(6)
                    TextBox_maxvi7.Text = Format(vi_array(6) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(6) < min_vi_value(6) Then
                    min_vi_value(6) = vi_array(6)
                    TextBox_minvi7.Text = Format(vi_array(6) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(7) > max_vi_value(7) Then
                    max_vi_value(7) = vi_array(7)
                    TextBox_maxvi8.Text = Format(vi_array(7) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(7) < min_vi_value(7) Then
                    min_vi_value(7) = vi_array(7)
                    TextBox_minvi8.Text = Format(vi_array(7) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Index 8 onward follows the same rule. The boxes are referenced by name, so
                ' renaming a control on the form means renaming it here too.
                If vi_array(8) > max_vi_value(8) Then
                    max_vi_value(8) = vi_array(8)
                    TextBox_maxvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(8) < min_vi_value(8) Then
                    min_vi_value(8) = vi_array(8)
                    TextBox_minvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(9) > max_vi_value(9) Then
                    max_vi_value(9) = vi_array(9)
                    TextBox_maxvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(9) < min_vi_value(9) Then
                    min_vi_value(9) = vi_array(9)
                    TextBox_minvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Index 10 updates TextBox_maxvi11 and TextBox_minvi11.
                If vi_array(10) > max_vi_value(10) Then
                    max_vi_value(10) = vi_array(10)
                    TextBox_maxvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(10) < min_vi_value(10) Then
                    min_vi_value(10) = vi_array(10)
                    TextBox_minvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(11) > max_vi_value(11) Then
                    max_vi_value(11) = vi_array(11)
                    TextBox_maxvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(11) < min_vi_value(11) Then
                    min_vi_value(11) = vi_array(11)
                    TextBox_minvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(12) > max_vi_value(12) Then
                    max_vi_value(12) = vi_array(12)
                    TextBox_maxvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(12) < min_vi_value(12) Then
                    min_vi_value(12) = vi_array(12)
                    TextBox_minvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(13) > max_vi_value(13) Then
                    max_vi_value(13) = vi_array(13)
                    TextBox_maxvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(13) < min_vi_value(13) Then
                    min_vi_value(13) = vi_array(13)
                    TextBox_minvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(14) > max_vi_value(14) Then
                    max_vi_value(14) = vi_array(14)
                    TextBox_maxvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(14) < min_vi_value(14) Then
                    min_vi_value(14) = vi_array(14)
                    TextBox_minvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(15) > max_vi_value(15) Then
                    max_vi_value(15) = vi_array(15)
                    TextBox_maxvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(15) < min_vi_value(15) Then
                    min_vi_value(15) = vi_array(15)
                    TextBox_minvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(16) > max_vi_value(16) Then
                    max_vi_value(16) = vi_array(16)
                    TextBox_maxvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(16) < min_vi_value(16) Then
                    min_vi_value(16) = vi_array(16)
                    TextBox_minvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' The box names switch to upper case from index 17, as in TextBox_MAXVI18. This is
                ' only spelling, since VB names are case-insensitive.
                If vi_array(17) > max_vi_value(17) Then
                    max_vi_value(17) = vi_array(17)
                    TextBox_MAXVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(17) < min_vi_value(17) Then
                    min_vi_value(17) = vi_array(17)
                    TextBox_MINVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(18) > max_vi_value(18) Then
                    max_vi_value(18) = vi_array(18)
                    TextBox_MAXVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(18) < min_vi_value(18) Then
                    min_vi_value(18) = vi_array(18)
                    TextBox_MINVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(19) > max_vi_value(19) Then
                    max_vi_value(19) = vi_array(19)
                    TextBox_MAXVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(19) < min_vi_value(19) Then
                    min_vi_value(19) = vi_array(19)
                    TextBox_MINVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Index 20 updates the 21st pair of boxes.
                If vi_array(20) > max_vi_value(20) Then
                    max_vi_value(20) = vi_array(20)
                    TextBox_MAXVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(20) < min_vi_value(20) Then
                    min_vi_value(20) = vi_array(20)
                    TextBox_MINVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(21) > max_vi_value(21) Then
                    max_vi_value(21) = vi_array(21)
                    TextBox_MAXVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(21) < min_vi_value(21) Then
                    min_vi_value(21) = vi_array(21)
                    TextBox_MINVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Index 22 updates TextBox_MAXVI23 and TextBox_MINVI23.
                If vi_array(22) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(22) < min_vi_value(22) Then
                    min_vi_value(22) = vi_array(22)
                    TextBox_MINVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(22) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' Index 23 updates TextBox_MAXVI24, the last max box.
                If vi_array(23) > max_vi_value(23) Then
                    max_vi_value(23) = vi_array(23)
                    TextBox_MAXVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If
                ' The label is refreshed only while frames are being accumulated. On the closing
                ' frame it keeps its last value, calt_all_count - 1, even though the counter is
                ' now 0.
                Label_calt_count.Text = calt_count
            Else
                ' The counter is cleared before the averages are written, so the frame that closes
                ' the window never reaches the sums or the extremes. Its scaled values still
                ' appear in the main channel boxes above.
                calt_count = 0
                ' The divisor is calt_all_count - 3, so calt_all_count must be greater than 3 for
                ' the divisor to stay positive. With calt_all_count = 10 every sum is divided by
                ' 7.
                TextBox_avgvi1.Text = Format((all_vi_value(0) - max_vi_value(0) - max_vi_value(0)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' The averages read all_vi_value and max_vi_value as this window left them, so
                ' these lines must run before the reset loop below clears those arrays. With
                ' calt_all_count = 10 and nine readings of 100, the sum is 900 and the max is 100,
                ' giving (900 - 100 - 100) / 7 = 100 raw. That result is then multiplied by the
                ' range text and divided by vi_range.
                TextBox_avgvi2.Text = Format((all_vi_value(1) - max_vi_value(1) - max_vi_value(1)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' Every average line repeats the same formula. Only the array index and the box
                ' name change.
                TextBox_avgvi3.Text = Format((all_vi_value(2) - max_vi_value(2) - max_vi_value(2)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi4.Text = Format((all_vi_value(3) - max_vi_value(3) - max_vi_value(3)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi5.Text = Format((all_vi_value(4) - max_vi_value(4) - max_vi_value(4)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi6.Text = Format((all_vi_value(5) - max_vi_value(5) - max_vi_value(5)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi7.Text = Format((all_vi_value(6) - max_vi_value(6) - max_vi_value(6)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi8.Text = Format((all_vi_value(7) - max_vi_value(7) - max_vi_value(7)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi9.Text = Format((all_vi_value(8) - max_vi_value(8) - max_vi_value(8)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi10.Text = Format((all_vi_value(9) - max_vi_value(9) - max_vi_value(9)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' Index 10 goes to TextBox_avgvi11. As in the display section, box n holds index n
                ' - 1.
                TextBox_avgvi11.Text = Format((all_vi_value(10) - max_vi_value(10) - max_vi_value(10)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi12.Text = Format((all_vi_value(11) - max_vi_value(11) - max_vi_value(11)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi13.Text = Format((all_vi_value(12) - max_vi_value(12) - max_vi_value(12)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi14.Text = Format((all_vi_value(13) - max_vi_value(13) - max_vi_value(13)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi15.Text = Format((all_vi_value(14) - max_vi_value(14) - max_vi_value(14)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi16.Text = Format((all_vi_value(15) - max_vi_value(15) - max_vi_value(15)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi17.Text = Format((all_vi_value(16) - max_vi_value(16) - max_vi_value(16)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' Names switch to upper case at box 18, as in TextBox_AVGVI18, and TextBoX_AVGVI21
                ' mixes cases. VB resolves all of them case-insensitively.
                TextBox_AVGVI18.Text = Format((all_vi_value(17) - max_vi_value(17) - max_vi_value(17)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI19.Text = Format((all_vi_value(18) - max_vi_value(18) - max_vi_value(18)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI20.Text = Format((all_vi_value(19) - max_vi_value(19) - max_vi_value(19)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBoX_AVGVI21.Text = Format((all_vi_value(20) - max_vi_value(20) - max_vi_value(20)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI22.Text = Format((all_vi_value(21) - max_vi_value(21) - max_vi_value(21)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_AVGVI23.Text = Format((all_vi_value(22) - max_vi_value(22) - max_vi_value(22)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' Index 23 is the last average written. Like the max and min boxes, all 24
                ' averages are scaled by TextBox_irange.
                TextBox_AVGVI24.Text = Format((all_vi_value(23) - max_vi_value(23) - max_vi_value(23)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' These are the starting values the max and min comparisons above depend on. A
                ' first reading above 0 becomes the maximum, and a first reading below 32767
                ' becomes the minimum.
                For k = 0 To 23
                    max_vi_value(k) = 0
                    min_vi_value(k) = 32767
                    ' The average array is zeroed along with the others, so each window starts
                    ' from the same state.
                    avg_vi_value(k) = 0
                    ' Clearing the sums after the averages above starts the next window at zero.
                    ' Without it, every average would also carry the readings of earlier windows.
                    all_vi_value(k) = 0
                Next
                ' The phase, total, power factor and frequency statistics are not accumulated in
                ' this method, but they are reset here. They therefore share the window length set
                ' by calt_count and calt_all_count. Each pair starts at opposite extremes so that
                ' the first reading inside the bounds replaces both values.
                max_pa_value = -32767
                ' The pa pair uses 32767 as the starting minimum, the same value the 24 channel
                ' minima use.
                min_pa_value = 32767
                ' The avg and all values of each group are zeroed together with the extremes, so
                ' the whole group restarts at once.
                avg_pa_value = 0
                all_pa_value = 0

                max_pb_value = -32767
                min_pb_value = 32767
                avg_pb_value = 0
                all_pb_value = 0

                ' The pc group reuses the same starting bounds as pa and pb.
                max_pc_value = -32767
                min_pc_value = 32767
                avg_pc_value = 0
                all_pc_value = 0

                ' The qa, qb and qc groups use the same ±32767 starting bounds as the pa group.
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

                ' The p pair starts at ±327670, ten times the per-phase bound, so readings of up
                ' to that size still fall inside the starting bounds.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0

                ' The q maximum starts at -327670, the same as the p maximum.
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0

                ' max_s starts at 0 rather than at a negative bound, unlike p and q, while its
                ' minimum starts at 327670.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0

                ' The pf pair starts at ±20000.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0

                ' The f pair starts at 0 and 500000, so its starting bounds cover only values from
                ' 0 upward.
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0
                ' calt_count was already cleared at the start of this branch, and this line leaves
                ' it at 0 as well. Either way, the next frame opens a new window with calt_count
                ' at 1.
                calt_count = 0
            End If
        ElseIf (flay_receive_static = 1) Then   '原始报文
            ' Raw mode appends every frame plus CRLF and updates no counter, display value or
            ' statistic. The box text grows with every frame received in this mode.
            TextBoxRecieve.Text = TextBoxRecieve.Text & str & vbCrLf

        ElseIf (flay_receive_static = 2) Then   '数据指标

        ElseIf (flay_receive_static = 3) Then   '通道值

        End If
    End Sub
End Class
