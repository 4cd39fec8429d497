Imports System.Math
Imports System.IO.Ports
Partial Public Class ZP08
    Inherits System.Windows.Forms.Form

    '显示接收到的数据
    Private Sub ShowRecieveData(ByVal str As String)
        ' Shows one received frame. flay_receive_static selects the mode: 0 shows the frame, the
        ' scaled readings and the running statistics; 1 only appends the raw text; 2 only
        ' refreshes the frequency boxes; 3 does nothing. This method never parses str itself.
        ' Every number it shows comes from the V, DV, I, DI, P, FKWH, vi_array and F arrays as
        ' they stand at the time of the call, so those arrays must already hold this frame's
        ' values.
        Dim i As Integer

        ' The mode is read once here, and exactly one branch runs per call. A value outside 0 to 3
        ' matches none of the tests, so the call changes no control and no counter, just as mode 3
        ' does. Only mode 0 touches receive_data_count and the statistics window, so switching to
        ' another mode pauses both without resetting them. The next mode-0 frame carries on from
        ' the same counts.
        If flay_receive_static = 0 Then

            ' In mode 0 the receive box holds only the latest frame. In mode 1 it keeps appending
            ' instead.
            TextBoxRecieve.Text = str
            ' receive_data_count counts only frames shown in mode 0. Frames in the other modes
            ' leave it unchanged, so the log numbering skips none of the mode-0 frames and
            ' includes none of the others.
            receive_data_count = receive_data_count + 1
            ' The integer count is assigned straight to Text, so Visual Basic converts it to its
            ' plain decimal form, for example 42 becomes "42". The box is refreshed before the log
            ' line is built, so the box and the log show the same number for the same frame.
            TextBox_receive_count.Text = receive_data_count
            ' The log is written only while the fifth tab (index 4) is selected and
            ' flay_receive_arer equals 55. Frames received at other times are still counted but
            ' never logged. The time parts are not zero-padded, so 9:05:03 is written as 9:5:3.
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then
                ' The log text is rebuilt by concatenating the whole RichTextBox content on every
                ' frame, so each append costs more as the log grows.
                RichTextBox_receive.Text += "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf

            End If

            ' Each value is shown as raw count * range / 10000, so a raw 10000 reads as the full
            ' range. The range band picks the decimal places so a full-scale value keeps five
            ' significant digits. For example, range 220 falls in the "0.00" band and gives
            ' 220.00, and a raw 5000 at that range shows as 110.00. Range 5 uses "0.0000" and full
            ' scale is 5.0000. Val reads only the leading number of the text box, and non-numeric
            ' text gives 0. Then every value shows as zero and the first band is used.
            If Val(TextBox_vrange.Text) < 10 Then
                ' Boxes V1 to V8 take V_array indexes 0 to 7 in order, so a box number is always
                ' one more than its index, and V_array must hold at least eight entries. In this
                ' band, range 7.5 and a raw 4000 give 4000 * 7.5 / 10000 = 3, shown as 3.0000. A
                ' negative range text such as -5 also lands here, because Val returns -5, which is
                ' below 10.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0000")

                ' The DV readings share the voltage range and the decimal band with V, so both
                ' rows always show the same precision.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' DV2 to DV8 keep the same index mapping as the V rows, so DV_array(1) feeds DV2
                ' and DV_array(7) feeds DV8. A negative raw count keeps its sign through the
                ' scaling. At range 5, a raw -2000 shows as -1.0000.
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then
                ' This band covers ranges from 10 up to but not including 100. Range 10 itself
                ' lands here and not in the band above, so its full scale shows as 10.000. With
                ' range 50, a raw 1234 gives 1234 * 50 / 10000 = 6.17, which is padded to 6.170.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.000")

                ' The DV rows in this band also use three decimals. Every line calls Val afresh
                ' and re-reads the range text. All of these lines run within this one call, so
                ' they all see the same text and the same band.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                ' Ranges from 100 up to but not including 1000 land here. With range 380, a raw
                ' 9876 gives 9876 * 380 / 10000 = 375.288, which is rounded to 375.29. Range 100
                ' itself shows its full scale as 100.00.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.00")


                ' Raw counts above 10000 are not clipped, so a reading can go past the range. At
                ' range 220, a raw 12000 shows as 264.00.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                ' Ranges from 1000 up to but not including 10000 keep one decimal. With range
                ' 1500, a raw 1234 gives 1234 * 1500 / 10000 = 185.1, and full scale shows as
                ' 1500.0.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0")

                ' The DV rows here also keep one decimal. At range 1000, a raw 1 shows as 0.1, the
                ' smallest nonzero step this band can display.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' Any range of 10000 or more ends here with no decimals, however large the number
                ' typed. With range 20000, a raw 1234 gives 2468. At range 12000, a raw 1 gives
                ' 1.2, and the fraction is rounded away to 1.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0")


                ' The DV rows of this band use the same whole-number format, so a difference of
                ' less than one unit between two readings may not show at all.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0")
            End If
            ' Current uses the same rule as voltage, raw * range / 10000, with its own range box.
            ' For example, range 5 falls in the "0.0000" band and a raw 2000 shows as 1.0000.
            If Val(TextBox_irange.Text) < 10 Then
                ' Boxes I1 to I8 take I_array indexes 0 to 7, matching the V layout. The current
                ' bands use the same limits of 10, 100, 1000 and 10000 as the voltage bands, but
                ' they test TextBox_irange. So in the same frame, voltage and current can show
                ' different precision.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.0000")

                ' The DI readings share the current range and the decimal band with I.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' DI2 to DI8 keep the same one-more-than-index pattern, so DI_array(1) feeds DI2.
                ' At range 2, a raw 2500 gives 2500 * 2 / 10000 = 0.5, shown as 0.5000.
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_irange.Text) < 100 Then
                ' Current ranges from 10 up to but not including 100 land here. With range 50, a
                ' raw 3000 gives 3000 * 50 / 10000 = 15, shown as 15.000.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.000")

                ' The DI rows here also use three decimals. At range 20, a raw 7 gives 7 * 20 /
                ' 10000 = 0.014.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_irange.Text) < 1000 Then
                ' Ranges from 100 up to but not including 1000 keep two decimals. With range 600,
                ' a raw 123 gives 123 * 600 / 10000 = 7.38.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.00")

                ' The DI rows in this band round to hundredths. At range 100, a raw 1 shows as
                ' 0.01, the smallest nonzero value this band can show.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.00")

            ElseIf Val(TextBox_irange.Text) < 10000 Then
                ' Ranges from 1000 up to but not including 10000 keep one decimal. With range
                ' 2000, a raw 4321 gives 4321 * 2000 / 10000 = 864.2.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.0")

                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                ' Ranges of 10000 or more show whole numbers. At exactly 10000 the scaling factor
                ' is 1, so the raw and displayed values are equal, and a raw 4321 shows as 4321.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0")

                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0")
            End If

            ' Power is scaled by the product of both ranges, and the decimal bands are the voltage
            ' and current bands divided by about three. For example, 220 V range * 5 A range =
            ' 1100 falls under 3000, so a raw 10000 shows as 1100.0. A product of 2.5 uses
            ' "0.0000" and shows 2.5000. If either range reads as 0, every power box shows 0.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3 Then
                ' The power band depends on the product of the two range texts and not on either
                ' one alone, so editing either box can move every power box to another precision.
                ' Val returns Double, so the product and the division are done in floating point.
                ' With ranges 1 and 2, the product 2 lands here, and a raw 5000 shows as 5000 * 2
                ' / 10000 = 1.0000.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")

            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30 Then
                ' Products from 3 up to but not including 30 keep three decimals, and a product of
                ' exactly 3 lands here. With ranges 10 and 2, a raw 5000 gives 5000 * 10 * 2 /
                ' 10000 = 10, shown as 10.000.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300 Then
                ' Products from 30 up to but not including 300 keep two decimals. Ranges 50 and 5
                ' give a product of 250, which lands here, and a raw 1000 gives 1000 * 250 / 10000
                ' = 25.00.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")

            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000 Then
                ' Products from 300 up to but not including 3000 keep one decimal. Ranges 100 and
                ' 5 give a product of 500, which lands here. A raw 10000 shows as 500.0, and a raw
                ' -10000 keeps its sign and shows as -500.0.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")

            Else
                ' Products of 3000 or more show whole numbers. Ranges 380 and 10 give 3800, so a
                ' raw 10000 shows as 3800. A negative range in just one box makes the product
                ' negative, and that sends it to the first band instead, whatever its size.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")

            End If

            ' Energy counts are scaled by both ranges and divided by 3600 * 1000 = 3,600,000. For
            ' example, a raw 36,000,000 with ranges 10 and 1 gives 36,000,000 * 10 / 3,600,000 =
            ' 100.0. The format is always one decimal place, whatever the range band.
            TextBox_FKWH1.Text = Format(FKWH(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            ' Each energy box is computed on its own from its FKWH entry. Val returns Double, so
            ' the division by the integer constant is done in floating point and keeps the
            ' fraction until Format rounds it to one place. With ranges 220 and 5, a raw 3,600,000
            ' gives 3,600,000 * 1100 / 3,600,000 = 1100.0.
            TextBox_FKWH2.Text = Format(FKWH(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_FKWH3.Text = Format(FKWH(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_FKWH4.Text = Format(FKWH(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_FKWH5.Text = Format(FKWH(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_FKWH6.Text = Format(FKWH(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_FKWH7.Text = Format(FKWH(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_FKWH8.Text = Format(FKWH(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            ' The NKWH entries use exactly the same scaling and one-decimal format as FKWH. With
            ' ranges 220 and 5, a raw 7,200,000 gives 7,200,000 * 1100 / 3,600,000 = 2200.0.
            ' Unlike the value rows, the energy rows never change format as the ranges grow.
            TextBox_NKWH1.Text = Format(NKWH(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH2.Text = Format(NKWH(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH3.Text = Format(NKWH(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH4.Text = Format(NKWH(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH5.Text = Format(NKWH(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH6.Text = Format(NKWH(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH7.Text = Format(NKWH(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")
            TextBox_NKWH8.Text = Format(NKWH(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / (3600 * 1000), "0.0")


            ' calt_count sets a statistics window of calt_all_count frames. Frames 1 to
            ' calt_all_count - 1 add to the sums and may update max and min. The frame that brings
            ' calt_count up to calt_all_count adds nothing. It only publishes the averages and
            ' resets everything for the next window. With calt_all_count = 10, nine frames are
            ' gathered and the tenth closes the window.
            calt_count = calt_count + 1
            ' The test is a strict less-than. With calt_all_count at 1 or less, every frame goes
            ' straight to the closing branch and nothing is ever summed. Label_calt_count is
            ' updated only in the gathering branch. After a window closes it still shows
            ' calt_all_count - 1 until the next frame arrives.
            If calt_count < calt_all_count Then

                ' These running sums of the raw counts are what the closing frame divides to give
                ' the averages.
                For i = 0 To 24


                    ' The loop runs to index 24, so vi_array and all_vi_value must each hold at
                    ' least 25 entries. The sums stay in raw device units until the window closes.
                    ' With nine gathering frames of raw 5000, one sum reaches 45000, so its type
                    ' must hold calt_all_count - 1 times the largest count.
                    all_vi_value(i) += vi_array(i)

                Next
                ' Max and min compare raw counts, and only the text box is rescaled. The stored
                ' extremes therefore stay in device units, and a text box changes only when a new
                ' extreme arrives within the window.
                If (V_array(0)) > max_vi_value(0) Then
                    ' Only a strictly larger count replaces the maximum, so an equal reading later
                    ' in the window leaves both the stored value and the box unchanged. The
                    ' maximum restarts at 0, so a window whose readings are all 0 or below leaves
                    ' max_vi_value(0) at 0. This box then keeps showing an earlier value.
                    max_vi_value(0) = V_array(0)
                    TextBox_maxvi1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(0)) < min_vi_value(0) Then
                    ' The minimum is updated the same way, with a strict less-than. The max and
                    ' min boxes are not cleared when a window closes. Each one keeps the previous
                    ' window's extreme until a reading in the new window replaces it.
                    min_vi_value(0) = V_array(0)
                    TextBox_minvi1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                If (V_array(1)) > max_vi_value(1) Then
                    max_vi_value(1) = V_array(1)
                    TextBox_maxvi2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(1)) < min_vi_value(1) Then
                    min_vi_value(1) = V_array(1)
                    TextBox_minvi2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (vi_array(2)) > max_vi_value(2) Then
                    max_vi_value(2) = V_array(2)
                    TextBox_maxvi3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (vi_array(2)) < min_vi_value(2) Then
                    min_vi_value(2) = V_array(2)
                    TextBox_minvi3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                ' Channels 4 to 7 repeat the same pair of tests. Each one reads and stores V_array
                ' at one index and writes the box numbered one higher, scaled by the voltage
                ' range.
                If (V_array(3)) > max_vi_value(3) Then
                    max_vi_value(3) = V_array(3)
                    TextBox_maxvi4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(3)) < min_vi_value(3) Then
                    min_vi_value(3) = V_array(3)
                    TextBox_minvi4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(4)) > max_vi_value(4) Then
                    max_vi_value(4) = V_array(4)
                    TextBox_maxvi5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(4)) < min_vi_value(4) Then
                    min_vi_value(4) = V_array(4)
                    TextBox_minvi5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(5)) > max_vi_value(5) Then
                    max_vi_value(5) = V_array(5)
                    TextBox_maxvi6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(5)) < min_vi_value(5) Then
                    min_vi_value(5) = V_array(5)
                    TextBox_minvi6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(6)) > max_vi_value(6) Then
                    max_vi_value(6) = V_array(6)
                    TextBox_maxvi7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(6)) < min_vi_value(6) Then
                    min_vi_value(6) = V_array(6)
                    TextBox_minvi7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(7)) > max_vi_value(7) Then
                    max_vi_value(7) = V_array(7)
                    TextBox_maxvi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(7)) < min_vi_value(7) Then
                    min_vi_value(7) = V_array(7)
                    TextBox_minvi8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                ' From index 8 up, vi_array entries are compared directly and scaled by the
                ' current range TextBox_irange, where indexes 0 to 7 are scaled by the voltage
                ' range.
                If (vi_array(8)) > max_vi_value(8) Then
                    ' These indexes have no V_array counterpart, so both the comparison and the
                    ' stored value come from vi_array. At current range 5, a new maximum of raw
                    ' 2000 is scaled to 2000 * 5 / 10000 = 1 before being formatted into this box.
                    max_vi_value(8) = vi_array(8)
                    TextBox_maxvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(8)) < min_vi_value(8) Then
                    ' The minimum restarts at 32767, so on the first frame of a new window any
                    ' reading below that rewrites this box at once.
                    min_vi_value(8) = vi_array(8)
                    TextBox_minvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(9)) > max_vi_value(9) Then
                    max_vi_value(9) = vi_array(9)
                    TextBox_maxvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(9)) < min_vi_value(9) Then
                    min_vi_value(9) = vi_array(9)
                    TextBox_minvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / 10000, "")
                End If

                ' From here on each index keeps the same pair of tests, and the box number is
                ' always the index plus one. For example, vi_array(10) feeds TextBox_maxvi11 and
                ' TextBox_minvi11.
                If (vi_array(10)) > max_vi_value(10) Then
                    max_vi_value(10) = vi_array(10)
                    TextBox_maxvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(10)) < min_vi_value(10) Then
                    min_vi_value(10) = vi_array(10)
                    TextBox_minvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / 10000, "")
                End If


                If (vi_array(11)) > max_vi_value(11) Then
                    max_vi_value(11) = vi_array(11)
                    TextBox_maxvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(11)) < min_vi_value(11) Then
                    min_vi_value(11) = vi_array(11)
                    TextBox_minvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / 10000, "")
                End If


                If (vi_array(12)) > max_vi_value(12) Then
                    max_vi_value(12) = vi_array(12)
                    TextBox_maxvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(12)) < min_vi_value(12) Then
                    min_vi_value(12) = vi_array(12)
                    TextBox_minvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / 10000, "")
                End If


                If (vi_array(13)) > max_vi_value(13) Then
                    max_vi_value(13) = vi_array(13)
                    TextBox_maxvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(13)) < min_vi_value(13) Then
                    min_vi_value(13) = vi_array(13)
                    TextBox_minvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / 10000, "")
                End If


                If (vi_array(14)) > max_vi_value(14) Then
                    max_vi_value(14) = vi_array(14)
                    TextBox_maxvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(14)) < min_vi_value(14) Then
                    min_vi_value(14) = vi_array(14)
                    TextBox_minvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(15)) > max_vi_value(15) Then
                    max_vi_value(15) = vi_array(15)
                    TextBox_maxvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(15)) < min_vi_value(15) Then
                    min_vi_value(15) = vi_array(15)
                    TextBox_minvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(16)) > max_vi_value(16) Then
                    max_vi_value(16) = vi_array(16)
                    TextBox_maxvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(16)) < min_vi_value(16) Then
                    min_vi_value(16) = vi_array(16)
                    TextBox_minvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / 10000, "")
                End If

                ' From index 17 the box names switch to upper case, as in TextBox_MAXVI18. Visual
                ' Basic identifiers are case-insensitive, so the capitalisation does not matter to
                ' the compiler.
                If (vi_array(17)) > max_vi_value(17) Then
                    max_vi_value(17) = vi_array(17)
                    TextBox_MAXVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(17)) < min_vi_value(17) Then
                    min_vi_value(17) = vi_array(17)
                    TextBox_MINVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(18)) > max_vi_value(18) Then
                    max_vi_value(18) = vi_array(18)
                    TextBox_MAXVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(18)) < min_vi_value(18) Then
                    min_vi_value(18) = vi_array(18)
                    TextBox_MINVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(19)) > max_vi_value(19) Then
                    max_vi_value(19) = vi_array(19)
                    TextBox_MAXVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(19)) < min_vi_value(19) Then
                    min_vi_value(19) = vi_array(19)
                    TextBox_MINVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(20)) > max_vi_value(20) Then
                    max_vi_value(20) = vi_array(20)
                    TextBox_MAXVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(20)) < min_vi_value(20) Then
                    min_vi_value(20) = vi_array(20)
                    TextBox_MINVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / 10000, "")
                End If


                If (vi_array(21)) > max_vi_value(21) Then
                    max_vi_value(21) = vi_array(21)
                    TextBox_MAXVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(21)) < min_vi_value(21) Then
                    min_vi_value(21) = vi_array(21)
                    TextBox_MINVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(22)) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(22)) < min_vi_value(22) Then
                    min_vi_value(22) = vi_array(22)
                    TextBox_MINVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(22)) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (vi_array(23)) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(23)) > max_vi_value(23) Then
                    max_vi_value(23) = vi_array(23)
                    TextBox_MAXVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (vi_array(23)) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / 10000, "")
                End If


                ' This shows how many frames of the current window have been gathered so far.
                Label_calt_count.Text = calt_count
            Else

                ' The counter goes back to 0 first, so the next frame starts the new window at 1.
                calt_count = 0
                ' The averages read all_vi_value and max_vi_value as the gathering frames left
                ' them. So they must be written before the loop below clears those arrays. The
                ' closing frame's own readings are neither added nor compared.
                TextBox_avgvi1.Text = Format(((all_vi_value(0) - max_vi_value(0) - max_vi_value(0)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi2.Text = Format(((all_vi_value(1) - max_vi_value(1) - max_vi_value(1)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi3.Text = Format(((all_vi_value(2) - max_vi_value(2) - max_vi_value(2)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi4.Text = Format(((all_vi_value(3) - max_vi_value(3) - max_vi_value(3)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi5.Text = Format(((all_vi_value(4) - max_vi_value(4) - max_vi_value(4)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi6.Text = Format(((all_vi_value(5) - max_vi_value(5) - max_vi_value(5)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi7.Text = Format(((all_vi_value(6) - max_vi_value(6) - max_vi_value(6)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi8.Text = Format(((all_vi_value(7) - max_vi_value(7) - max_vi_value(7)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")

                ' The average boxes are rewritten only here, once per window. Between closings
                ' they keep the previous window's averages, while the max and min boxes keep
                ' updating frame by frame.
                TextBox_avgvi9.Text = Format(((all_vi_value(8) - max_vi_value(8) - max_vi_value(8)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi10.Text = Format(((all_vi_value(9) - max_vi_value(9) - max_vi_value(9)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi11.Text = Format(((all_vi_value(10) - max_vi_value(10) - max_vi_value(10)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi12.Text = Format(((all_vi_value(11) - max_vi_value(11) - max_vi_value(11)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi13.Text = Format(((all_vi_value(12) - max_vi_value(12) - max_vi_value(12)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi14.Text = Format(((all_vi_value(13) - max_vi_value(13) - max_vi_value(13)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi15.Text = Format(((all_vi_value(14) - max_vi_value(14) - max_vi_value(14)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi16.Text = Format(((all_vi_value(15) - max_vi_value(15) - max_vi_value(15)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi17.Text = Format(((all_vi_value(16) - max_vi_value(16) - max_vi_value(16)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' Each average box n reads index n - 1 of both all_vi_value and max_vi_value, and
                ' the upper-case names keep the same layout.
                TextBox_AVGVI18.Text = Format(((all_vi_value(17) - max_vi_value(17) - max_vi_value(17)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI19.Text = Format(((all_vi_value(18) - max_vi_value(18) - max_vi_value(18)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI20.Text = Format(((all_vi_value(19) - max_vi_value(19) - max_vi_value(19)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBoX_AVGVI21.Text = Format(((all_vi_value(20) - max_vi_value(20) - max_vi_value(20)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI22.Text = Format(((all_vi_value(21) - max_vi_value(21) - max_vi_value(21)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI23.Text = Format(((all_vi_value(22) - max_vi_value(22) - max_vi_value(22)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI24.Text = Format(((all_vi_value(23) - max_vi_value(23) - max_vi_value(23)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")

                ' These starting values let the first reading of the next window replace them. A
                ' maximum of 0 is beaten by any positive count, and a minimum of 32767 is beaten
                ' by anything below the 16-bit signed top.
                For i = 0 To 23
                    ' The loop clears indexes 0 to 23, the same indexes used by the extremes and
                    ' averages. Clearing the sums is what keeps each window separate. Without it,
                    ' the next window's averages would include the readings of every earlier
                    ' window.
                    max_vi_value(i) = 0
                    min_vi_value(i) = 32767
                    avg_vi_value(i) = 0
                    all_vi_value(i) = 0
                Next
                ' The phase statistics reset here at the window boundary together with the
                ' per-channel arrays, so all of them start the next window at the same frame. Each
                ' signed maximum starts at the lowest bound of its range and each minimum at the
                ' highest bound, so the first reading replaces both.
                max_pa_value = -32767
                ' The phase values use a symmetric start of ±32767, so a negative reading such as
                ' -500 still replaces the maximum. The per-channel maxima, which start at 0, are
                ' not replaced that way.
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

                ' The q group mirrors the p group for phases a, b and c, with the same starting
                ' bounds and a zeroed sum and average.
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

                ' The totals use bounds ten times wider, ±327670, than the per-phase values.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0
                ' The s maximum starts at 0 and not at a negative bound, so only a reading above 0
                ' replaces it. Its minimum starts at 327670, like the p totals.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0
                ' The power factor starts at ±20000 and the frequency minimum at 500000. These are
                ' counts in the device's own units, so any reading within them replaces the start
                ' value.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                ' The frequency maximum starts at 0, so the first positive frequency count of the
                ' window replaces it.
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0
                calt_count = 0
            End If
        ElseIf flay_receive_static = 1 Then
            ' In mode 1 the frame is only appended on its own line. It is not counted, scaled or
            ' added to the statistics.
            TextBoxRecieve.Text += str + vbCrLf
        ElseIf flay_receive_static = 2 Then
            ' In mode 2 frequencies arrive in tenths. A raw 500 shows as 50.0. This is not
            ' affected by the voltage or current range.
            TextBox_F1.Text = Format(F(0) / 10, "0.0")
            ' Each box n shows F(n - 1), so F(0) feeds TextBox_F1. The division by 10 is done
            ' before formatting, so a raw 499 shows as 49.9 and a raw 0 as 0.0. Unlike mode 0,
            ' this branch does not touch TextBoxRecieve, the frame counter or the statistics
            ' window.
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
            ' Negative counts keep their sign, so a raw -5 shows as -0.5. Each box depends only on
            ' its own entry.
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
            ' The last box reads index 23, so F must hold at least 24 entries, indexes 0 to 23.
            ' Otherwise this line throws an index-out-of-range exception.
            TextBox_F24.Text = Format(F(23) / 10, "0.0")

        ElseIf flay_receive_static = 3 Then

        End If

    End Sub

End Class
