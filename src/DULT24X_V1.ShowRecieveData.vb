Imports System.IO.Ports
Imports System.Math


Partial Public Class DULT24X_V1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one received frame according to flay_receive_static. Mode 0 shows the frame, scales
    ''' all 24 channels and runs the max/min/average window. Mode 1 only appends the raw text. Modes
    ''' 2 and 3, and any other value, do nothing. It sets control properties directly, so it must be
    ''' called on the thread that owns the form.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)


        ' Only mode 0 counts frames and touches the statistics. Frames received in the other modes
        ' leave receive_data_count, calt_count and all the sums unchanged.
        If flay_receive_static = 0 Then

            ' In mode 0 the receive box is overwritten with the latest frame instead of being
            ' appended to. Any text that mode 1 built up is replaced by the first frame that
            ' arrives after switching back to mode 0. The text in str is only shown and logged
            ' here; none of the channel values below are parsed from it.
            TextBoxRecieve.Text = str
            ' The count is shown through VB's implicit Integer-to-String conversion on the next
            ' line.
            receive_data_count = receive_data_count + 1
            ' receive_data_count goes up once per mode-0 frame and is never reset in this method,
            ' so it keeps counting across averaging windows. The same number is printed in the log
            ' line below, so a log entry can be matched to the counter shown in this box.
            TextBox_receive_count.Text = receive_data_count

            ' "And" evaluates both tests every time. The log line is added only while the fifth
            ' tab (index 4) is selected and flay_receive_arer is 55. Frames that arrive while
            ' another tab is shown are never written to the log.
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then
                ' Hour, minute and second are not zero-padded, so 9:05:03 appears as "9:5:3". The
                ' box text is rebuilt from its old contents plus one line, so it grows with every
                ' logged frame.
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If

            Dim range_change_flag As Integer = 0

            ' The range table is rebuilt from the text boxes on every frame, so a range edit takes
            ' effect on the next frame without any apply step. Val reads only the leading number
            ' and uses a period as the decimal sign in every culture. "12.5V" gives 12.5, and
            ' empty or non-numeric text gives 0. When v_channal is 0 this loop is skipped, and the
            ' current channels start at index 0.
            If v_channal > 0 Then
                ' All voltage slots get the same range, because the loop reads one text box for
                ' each of them. With v_channal = 16 the loop writes indexes 0 to 15. With
                ' v_channal = 1 it writes only index 0.
                For i As Integer = 0 To (v_channal - 1)
                    ' Val returns a Double. A box text of "2.5" puts 2.5 into each voltage slot. A
                    ' text of "abc" puts 0 there, which then selects the four-decimal format in
                    ' the blocks below.
                    RANG_VALUE(i) = Val(TextBox_vrange.Text)
                Next
            End If

            ' Current ranges fill the slots right after the voltage ones, from v_channal to
            ' v_channal + i_channal - 1. With 16 voltage and 8 current channels that is indexes 16
            ' to 23. Slots past the last filled one keep whatever value they had before. v_channal
            ' + i_channal must not exceed the size of RANG_VALUE.
            If i_channal > 0 Then
                ' The loop starts at v_channal, not 0, so current ranges never overwrite voltage
                ' ranges. With v_channal = 16 and i_channal = 8, i runs from 16 to 23. With
                ' i_channal = 1 it writes only index v_channal.
                For i As Integer = v_channal To (i_channal + v_channal - 1)
                    ' As with the voltage loop, all current slots share one value. A range of "20"
                    ' puts 20 into each current slot, and the blocks below then show those
                    ' channels with three decimals.
                    RANG_VALUE(i) = Val(TextBox_irange.Text)
                Next

            End If

            ' Each channel is shown as raw * range / vi_range. VB's "/" always divides in floating
            ' point, so a raw 3 with range 1 and vi_range 4 gives 0.75, not 0. For example, if
            ' vi_range were 20000, a raw 10000 on a 5 range would show 2.5, printed as "2.5000".
            Dim vichannal As Integer = 0

            ' The number of decimals follows the range: under 10 gives four, under 100 three,
            ' under 1000 two, under 10000 one, otherwise none. A full-scale reading keeps about
            ' five digits in each case: 5.0000, 50.000, 500.00, 5000.0. A range of 0 from an empty
            ' box, or a negative range, takes the first branch.
            If RANG_VALUE(vichannal) < 10 Then
                ' vi_array is read but never written in this method, so the frame's readings must
                ' already be stored in it before this call. The "0.0000" pattern always prints
                ' four decimals and rounds past them: a scaled 0.123456 shows as "0.1235", and a
                ' scaled 2 shows as "2.0000". Format uses the current culture for the decimal
                ' sign.
                TextBox_VI1.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                ' A range of at least 10 and below 100 lands here. For example, a range of 50 with
                ' a scaled value of 12.34567 shows "12.346".
                TextBox_VI1.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                ' A range of at least 100 and below 1000 gives two decimals. A scaled 123.456
                ' shows "123.46".
                TextBox_VI1.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                ' A range of at least 1000 and below 10000 gives one decimal. A scaled 1234.56
                ' shows "1234.6".
                TextBox_VI1.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                ' The "0" pattern drops all decimals. A range of 10000 or more with a scaled
                ' 12345.4 shows "12345".
                TextBox_VI1.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Every block raises vichannal before reading with it, so the blocks must stay in this
            ' order. Index 0 through 23 maps to TextBox_VI1 through TextBox_vi24. Inserting,
            ' removing or reordering a block shifts every later channel onto the wrong box.
            ' RANG_VALUE and vi_array therefore need at least 24 entries, whatever v_channal and
            ' i_channal are.
            vichannal = vichannal + 1
            ' Channel 2 reads index 1. Its tier comes from its own RANG_VALUE entry, so voltage
            ' and current channels can show different numbers of decimals in the same frame. For
            ' example, range 5 gives four decimals and range 200 gives two.
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_VI2.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_VI2.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_VI2.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_VI2.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_VI2.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 2 feeds TextBox_VI3. Only the slot's range entry and the shared vi_range enter
            ' the scaling. A change to vi_range alters the shown value of all 24 channels at once,
            ' while a range edit alters only the slots filled from that box.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_VI3.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_VI3.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_VI3.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_VI3.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_VI3.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 3 feeds TextBox_vi4. A raw reading of 0 shows as "0.0000", "0.000" and so on,
            ' depending on the tier, never as an empty box. A negative raw value gives a negative
            ' reading with a leading minus sign.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi4.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi4.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi4.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi4.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi4.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi5.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi5.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi5.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi5.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi5.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 5. The tier bounds are tested in rising order with a strict "<". A range of
            ' exactly 10 fails the first test and gets three decimals, and a range of exactly 100
            ' gets two.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_Vi6.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_Vi6.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_Vi6.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_Vi6.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_Vi6.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_Vi7.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_Vi7.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_Vi7.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_Vi7.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_Vi7.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_Vi8.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_Vi8.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_Vi8.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_Vi8.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_Vi8.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 8. The value is scaled in floating point first, and Format does the only
            ' rounding. A scaled 0.99996 on a range under 10 prints as "1.0000".
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi9.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi9.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi9.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi9.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi9.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi10.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi10.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi10.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi10.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi10.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi11.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi11.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi11.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi11.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi11.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi12.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi12.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi12.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi12.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi12.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi13.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi13.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi13.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi13.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi13.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi14.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi14.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi14.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi14.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi14.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 14 feeds TextBox_vi15. Like every block here, it reads RANG_VALUE(vichannal)
            ' once for each tier test until one matches, and once more inside the chosen branch.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi15.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi15.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi15.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi15.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi15.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 15 feeds TextBox_vi16. With the 16 and 8 split used above, this is the last
            ' slot filled from TextBox_vrange.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi16.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi16.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi16.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi16.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi16.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 16 feeds TextBox_vi17. With the same split, this is the first slot filled from
            ' TextBox_irange, so from here on the number of decimals follows the current range.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi17.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi17.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi17.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi17.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi17.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi18.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi18.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi18.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi18.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi18.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi19.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi19.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi19.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi19.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi19.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi20.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi20.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi20.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi20.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi20.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi21.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi21.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi21.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi21.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi21.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi22.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi22.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi22.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi22.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi22.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi23.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi23.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi23.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi23.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi23.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' Index 23 feeds TextBox_vi24, the last of the 24 blocks. After this block vichannal
            ' is 23 and is not used again in this method.
            vichannal = vichannal + 1
            If RANG_VALUE(vichannal) < 10 Then
                TextBox_vi24.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0000")
            ElseIf RANG_VALUE(vichannal) < 100 Then
                TextBox_vi24.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.000")
            ElseIf RANG_VALUE(vichannal) < 1000 Then
                TextBox_vi24.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.00")
            ElseIf RANG_VALUE(vichannal) < 10000 Then
                TextBox_vi24.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0.0")
            Else
                TextBox_vi24.Text = Format(vi_array(vichannal) * RANG_VALUE(vichannal) / vi_range, "0")
            End If

            ' calt_count is raised before the test, so the frame that brings it up to
            ' calt_all_count is neither summed nor checked for extremes. It only triggers the
            ' averages and the reset. With calt_all_count = 10, frames 1 to 9 are accumulated and
            ' frame 10 shows the averages. With calt_all_count of 1 or less, every frame takes the
            ' Else branch and nothing is ever accumulated.
            calt_count = calt_count + 1
            ' With calt_all_count = 10, calt_count values 1 to 9 take this branch and 10 takes the
            ' Else branch. If calt_count held some value other than 0 before the first frame, the
            ' first window would be that much shorter, or would skip straight to the Else branch.
            If calt_count < calt_all_count Then

                ' Sums are kept as raw readings; scaling happens only when the averages are shown.
                For n As Integer = 0 To 24
                    ' The loop runs 0 To 24, which is 25 passes, so all_vi_value and vi_array need
                    ' at least 25 entries. With only 24, the first accumulating frame fails with
                    ' an index exception. For example, raw readings of 1000, 1010 and 990 in one
                    ' window leave all_vi_value(n) at 3000.
                    all_vi_value(n) = all_vi_value(n) + vi_array(n)
                Next


                ' Extremes are compared as raw readings and stored raw; only the displayed text is
                ' scaled. The comparison is strict, so a reading equal to the current extreme does
                ' not rewrite the box. Each box keeps showing the last extreme it was given until
                ' a new one beats it, even across a reset.
                If vi_array(0) > max_vi_value(0) Then
                    ' After a reset the stored max is 0, so the first reading above 0 in a window
                    ' replaces it. The shown text is scaled with the value of TextBox_irange, read
                    ' at the moment the new extreme arrives. The same holds for each extreme box
                    ' in this branch.
                    max_vi_value(0) = vi_array(0)
                    ' An empty style string gives the default general form. Unlike the live
                    ' readings above, these boxes have no fixed number of decimals.
                    TextBox_maxvi1.Text = Format(vi_array(0) * Val(TextBox_irange.Text) / vi_range, "")
                End If


                ' For readings 500, 480 and 490 in one window, this box is rewritten at 500, which
                ' beats the reset value of 32767, and again at 480, but not at 490. Max and min
                ' are tested separately, so a single reading can update both boxes.
                If vi_array(0) < min_vi_value(0) Then
                    min_vi_value(0) = vi_array(0)
                    TextBox_minvi1.Text = Format(vi_array(0) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Index 1 feeds the second pair of boxes. Each pair is a max test followed by a
                ' min test on the same index. The order within a pair does not change the result,
                ' because the two tests store into separate arrays.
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

                ' The stored extremes stay raw. A range edit between frames therefore changes how
                ' the next new extreme is shown, but not which reading counts as the extreme.
                If vi_array(3) > max_vi_value(3) Then
                    max_vi_value(3) = vi_array(3)
                    TextBox_maxvi4.Text = Format(vi_array(3) * Val(TextBox_irange.Text) / vi_range, "")
                End If


                If vi_array(3) < min_vi_value(3) Then
                    min_vi_value(3) = vi_array(3)
                    TextBox_minvi4.Text = Format(vi_array(3) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' Only an improving reading rewrites a box, so a max box and a min box can show
                ' different scales: one may have been formatted before a range edit and the other
                ' after it.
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


                ' Index 10 feeds the eleventh pair. Each comparison reads the stored extreme as it
                ' stood after the previous frame, so within one frame a channel is compared only
                ' against earlier frames of the same window.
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

                If vi_array(23) > max_vi_value(23) Then
                    max_vi_value(23) = vi_array(23)
                    TextBox_MAXVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / vi_range, "")
                End If

                ' The label updates only while accumulating. On the averaging frame it keeps the
                ' last accumulated count, for example 9 when calt_all_count is 10.
                Label_calt_count.Text = calt_count
            Else


                ' Reaching this branch means this frame is the window's last. Its reading is shown
                ' live above but is not part of the sums or extremes used below. calt_count
                ' restarts here, so the next frame counts as 1.
                calt_count = 0
                ' The divisor is calt_all_count - 3, so a calt_all_count of 3 makes it zero. Every
                ' average here is scaled with TextBox_irange, read again for each line, so editing
                ' that box while frames arrive can change the scale between channels.
                TextBox_avgvi1.Text = Format((all_vi_value(0) - max_vi_value(0) - max_vi_value(0)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' Worked example with calt_all_count = 10: nine readings of 1000 each give a sum
                ' of 9000 and a max of 1000. Then 9000 - 1000 - 1000 = 7000, and 7000 / 7 = 1000.
                ' With a range of 5, and if vi_range were 20000, the box shows 0.25.
                TextBox_avgvi2.Text = Format((all_vi_value(1) - max_vi_value(1) - max_vi_value(1)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' At this point the numerator uses the stored raw max. That is the largest reading
                ' of the window if any reading rose above 0, or 0 if none did.
                TextBox_avgvi3.Text = Format((all_vi_value(2) - max_vi_value(2) - max_vi_value(2)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' The sum and the max are both raw, so the expression stays in raw units until the
                ' final multiply by the range and divide by vi_range.
                TextBox_avgvi4.Text = Format((all_vi_value(3) - max_vi_value(3) - max_vi_value(3)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi5.Text = Format((all_vi_value(4) - max_vi_value(4) - max_vi_value(4)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi6.Text = Format((all_vi_value(5) - max_vi_value(5) - max_vi_value(5)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi7.Text = Format((all_vi_value(6) - max_vi_value(6) - max_vi_value(6)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi8.Text = Format((all_vi_value(7) - max_vi_value(7) - max_vi_value(7)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                TextBox_avgvi9.Text = Format((all_vi_value(8) - max_vi_value(8) - max_vi_value(8)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")
                ' Index 9 feeds TextBox_avgvi10. Each line reads only its own index of
                ' all_vi_value and max_vi_value, so the order of these lines does not matter among
                ' themselves.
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
                ' This is the last average. The sums and extremes it uses are cleared by the loop
                ' that follows, so every average must be written before that loop.
                TextBox_AVGVI24.Text = Format((all_vi_value(23) - max_vi_value(23) - max_vi_value(23)) / (calt_all_count - 3) * Val(TextBox_irange.Text) / vi_range, "")


                ' After every averaging pass the per-channel extremes restart at 0 for max and
                ' 32767 for min, and the sums restart at 0. So in each new window, a channel whose
                ' readings stay at or below 0 never updates its max box. A reading of 32767 or
                ' more never updates its min box.
                For nv As Integer = 0 To 23
                    ' Moving this loop above the averages would give each average a sum of 0 and a
                    ' max of 0, so every average box would show 0.
                    max_vi_value(nv) = 0
                    min_vi_value(nv) = 32767
                    avg_vi_value(nv) = 0
                    all_vi_value(nv) = 0
                Next
                ' Nothing in this method reads or updates the pa through f statistics. Resetting
                ' them here ties their window to the same frame count as the channel statistics.
                ' Each set starts max at the low end and min at the high end, so the first value
                ' it is given replaces both.
                max_pa_value = -32767
                min_pa_value = 32767
                avg_pa_value = 0
                all_pa_value = 0

                ' The pb set gets the same starting bounds as pa: max at -32767 and min at 32767.
                max_pb_value = -32767
                min_pb_value = 32767
                avg_pb_value = 0
                all_pb_value = 0

                max_pc_value = -32767
                min_pc_value = 32767
                avg_pc_value = 0
                all_pc_value = 0

                ' The qa set restarts with the same ±32767 bounds as the pa set, at the same frame
                ' as the channel statistics.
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

                ' These use ten times the ±32767 used by the pa to qc sets, that is ±327670.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0

                max_q_value = -327670
                ' min_q_value restarts at 32767. That is a tenth of the 327670 used for
                ' min_p_value, while max_q_value starts at -327670.
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0

                ' max_s_value restarts at 0 rather than at a negative bound, and min_s_value
                ' restarts at 327670.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0

                ' This set starts at ±20000, and the f set below starts max at 0 and min at
                ' 500000. A first value must fall inside these bounds to replace them.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0

                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0

                ' The branch ends with calt_count at 0. The next frame raises it to 1, and when
                ' calt_all_count is above 1 that frame is summed and checked for extremes.
                calt_count = 0
            End If

        ElseIf flay_receive_static = 1 Then
            ' Mode 1 appends each frame with a line break and does no counting, scaling or
            ' statistics. The box keeps growing for as long as this mode is active.
            TextBoxRecieve.Text = TextBoxRecieve.Text + str + vbCrLf
        ElseIf flay_receive_static = 2 Then

        ElseIf flay_receive_static = 3 Then

        End If


    End Sub


End Class
