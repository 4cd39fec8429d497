Imports System.IO.Ports
Partial Public Class HP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one received frame on the form. str is only displayed as text. All numbers come from
    ''' arrays that are already filled (V_array, I_array, P_array, FKWH, NKWH, F_ARRAY, PF_array,
    ''' Q_array, S_array, vi_array), so those must hold the frame's values before this is called.
    ''' The method sets control properties directly, so it has to run on the form's UI thread.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String) '显示接收数据  

        ' flay_receive_static decides what one call updates. With 0, the raw text is replaced, the
        ' frame is counted, and V, I, P, energy and the min/max/average window are refreshed. With
        ' 1, the raw text is only appended. With 2, frequency, power factor, Q and S are
        ' refreshed, and the frame is not counted. With 3, nothing changes.
        If flay_receive_static = 0 Then
            '文本显示  
            TextBoxRecieve.Text = str
            ' Only frames shown in mode 0 reach this counter. Modes 1 and 2 leave it unchanged.
            receive_data_count += 1
            ' The integer count goes into Text by implicit conversion to String.
            TextBox_receive_count.Text = receive_data_count
            ' And evaluates both sides every time. A log line is added only when the tab at index
            ' 4 is selected and flay_receive_arer is 55. In every other case the frame still
            ' updates the values below but leaves the log untouched.
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then

                ' Hour, minute and second are written without zero padding, so 9:05:07 appears as
                ' 9:5:7. The whole box text is rebuilt from the old text plus the new line, so
                ' each frame copies the full log again.
                RichTextBox_receive.Text = RichTextBox_receive.Text + "接收:第" + CStr(receive_data_count) + " 次  " + CStr(Now.Hour) + ":" + CStr(Now.Minute) + ":" + CStr(Now.Second) + " " + str + vbCrLf

            End If
            '刷新数据

            If Val(TextBox_vrange.Text) < 10 Then
                ' A raw count scales linearly with the range box, and a raw 10000 equals the full
                ' range value. For example, range 5 with raw 6000 shows 3.0000. The band decides
                ' the decimals: below 10 gets four, below 100 three, below 1000 two, below 10000
                ' one, otherwise none. This keeps the shown digit count about the same across
                ' ranges. Val returns 0 for text that does not start with a number, so an empty or
                ' wrong range box lands in this branch and shows zeros. Format uses the current
                ' culture's decimal separator.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' Box number k always shows V_array index k minus 1, so this second box reads
                ' index 1. Nothing clamps the raw value, so a raw 12000 at range 5 shows 6.0000,
                ' which is more than the range itself.
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' Every voltage line parses the range box again with Val. This method never writes
                ' that box, so all lines in one call see the same range and land in the same band.
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' The eighth box reads index 7, so V_array needs at least eight entries. A shorter
                ' array throws here. By then receive_data_count has already risen and the earlier
                ' boxes hold new text, so the screen is left half updated.
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' The DV values use the same voltage range, formula and decimal band as V. For
                ' example, range 5 with raw 2000 shows 1.0000.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' DV values are scaled by the voltage range box in every band, never by the
                ' current range. A negative raw value keeps its sign, so raw -2000 at range 5
                ' shows -1.0000.
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                ' DV_array is read at indexes 0 to 7 in each of the five bands, so it needs eight
                ' entries just as V_array does.
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0000")


            ElseIf Val(TextBox_vrange.Text) < 100 Then
                ' Ranges from 10 up to just under 100 show three decimals. For example, range 50
                ' with raw 10000 shows 50.000.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.000")
                ' A range of exactly 10 fails the first test and lands here, because that test is
                ' strictly less than. Range 10 with raw 12345 gives 12345 * 10 / 10000 = 12.345,
                ' shown with three decimals.
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.000")
                ' The DV boxes take the same three decimals in this band. Range 60 with raw 500
                ' gives 3, shown as 3.000.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.000")
                ' Each band writes all sixteen voltage and DV boxes. Whichever band is chosen, no
                ' box keeps a value from the previous frame.
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                ' Ranges from 100 up to just under 1000 show two decimals. For example, range 220
                ' with raw 5000 shows 110.00.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.00")
                ' A range of exactly 100 lands here. Raw 1 at range 100 gives 0.01, the smallest
                ' nonzero step this band can show, and raw 5000 at range 380 gives 190.00.
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.00")
                ' Val skips blanks, so a range text of " 220" with a leading space still gives 220
                ' and lands in this two-decimal band.
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.00")
                ' DV in this band: range 380 with raw 2500 gives 95, shown as 95.00.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.00")
                ' The band depends only on the range text, so a small raw value still gets two
                ' decimals here. Range 500 with raw 3 shows 0.15.
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                ' Ranges from 1000 up to just under 10000 show one decimal. For example, range
                ' 1000 with raw 2500 shows 250.0.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0")
                ' A range of exactly 1000 lands here. Range 4000 with raw 9999 gives 3999.6, and
                ' range 1000 with raw 1 gives 0.1.
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0")
                ' DV in this band: range 2000 with raw 3333 gives 666.6.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0.0")
                ' The upper test is strict, so a range of 9999.9 still shows one decimal, while
                ' 10000 moves to whole numbers.
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' Ranges of 10000 and above show whole numbers, and Format rounds the value. For
                ' example, range 10000 with raw 1234 shows 1234.
                TextBox_V1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0")
                ' Any range of 10000 or more lands here, with no upper limit. Range 12000 with raw
                ' 1234 gives 1480.8, which the "0" pattern rounds to 1481.
                TextBox_V2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_V8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "0")
                ' DV in the whole-number band: range 20000 with raw 250 gives 500.
                TextBox_DV1.Text = Format(DV_array(0) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV2.Text = Format(DV_array(1) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV3.Text = Format(DV_array(2) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV4.Text = Format(DV_array(3) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV5.Text = Format(DV_array(4) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV6.Text = Format(DV_array(5) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_DV7.Text = Format(DV_array(6) * Val(TextBox_vrange.Text) / 10000, "0")
                ' Val reads the range box only up to the first character it cannot read. A text
                ' such as 15000V therefore gives 15000 and lands in this band.
                TextBox_DV8.Text = Format(DV_array(7) * Val(TextBox_vrange.Text) / 10000, "0")
            End If
            ' Current follows the same bands and formula as voltage, using the current range box.
            ' For example, irange 5 with raw 2000 shows 1.0000, and irange 20 with raw 2000 shows
            ' 4.000.
            If Val(TextBox_irange.Text) < 10 Then
                ' Val reads only a period as the decimal point, so an irange text such as 0,5
                ' parses as 0. That puts current in the four-decimal band, and every current box
                ' computes to zero.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' A current range written with a trailing unit, such as 5A, parses as 5 because
                ' Val stops at the letter.
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' DI values are scaled by the current range box, in the same way DV uses the
                ' voltage range. Irange 2 with raw 7000 gives 1.4000.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' DI_array is read at indexes 0 to 7 in each band, so it needs eight entries, like
                ' I_array.
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_irange.Text) < 100 Then
                ' Current ranges from 10 up to just under 100 show three decimals.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.000")
                ' Irange 20 with raw 7500 gives 15, shown as 15.000. An irange of exactly 10 also
                ' lands here.
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.000")
                ' DI in this band: irange 50 with raw 1000 gives 5.000.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_irange.Text) < 1000 Then
                ' Current ranges from 100 up to just under 1000 show two decimals. Irange 150 with
                ' raw 4000 gives 60.00.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.00")
                ' DI in this band: irange 200 with raw 123 gives 2.46.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_irange.Text) < 10000 Then
                ' Current ranges from 1000 up to just under 10000 show one decimal. Irange 1000
                ' with raw 1 gives 0.1, and irange 5000 with raw 6000 gives 3000.0.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0.0")
                ' DI in this band: irange 2500 with raw 4000 gives 1000.0.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                ' Current ranges of 10000 and above show whole numbers.
                TextBox_I1.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0")
                ' Irange 20000 with raw 2 gives 4, shown with no decimals.
                TextBox_I2.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I3.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I4.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I5.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I6.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I7.Text = Format(I_array(6) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_I8.Text = Format(I_array(7) * Val(TextBox_irange.Text) / 10000, "0")
                ' DI in the whole-number band: irange 10000 with raw 777 gives 777.
                TextBox_DI1.Text = Format(DI_array(0) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI2.Text = Format(DI_array(1) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI3.Text = Format(DI_array(2) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI4.Text = Format(DI_array(3) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI5.Text = Format(DI_array(4) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI6.Text = Format(DI_array(5) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI7.Text = Format(DI_array(6) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_DI8.Text = Format(DI_array(7) * Val(TextBox_irange.Text) / 10000, "0")
            End If

            ' Power is scaled by the product of both ranges, so the band limits 3, 30, 300 and
            ' 3000 apply to that product, not to either range alone. For example, vrange 220 and
            ' irange 5 give a product of 1100, which shows one decimal. A raw 5000 then shows 5000
            ' * 1100 / 10000 = 550.0.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3 Then
                ' If one range box holds a negative number, the product is negative, falls below 3
                ' and takes this four-decimal branch. If either box parses to 0, the product is 0,
                ' so every P box computes to zero here. With vrange 0.5 and irange 2 the product
                ' is 1, and raw 15000 shows 1.5000.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' P_array is read at indexes 0 to 7 in each band, so it needs eight entries.
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30 Then
                ' A range product from 3 up to just under 30 shows three decimals. For example, a
                ' product of 10 with raw 5000 shows 5.000.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300 Then
                ' Products from 30 up to just under 300 show two decimals. With vrange 100 and
                ' irange 1 the product is 100, and raw 2500 shows 25.00.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000 Then
                ' With vrange 50 and irange 10 the product is 500, so raw 3000 shows 150.0.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                ' The product is worked out again for every test and every box. Nothing in this
                ' call changes the range boxes, so all eight P boxes share one band.
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                ' A range product of 3000 or more shows whole numbers. For example, a product of
                ' 5000 with raw 10000 shows 5000.
                TextBox_P1.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P2.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P3.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P4.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P5.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P6.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P7.Text = Format(P_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_P8.Text = Format(P_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
            End If

            ' Forward energy is the raw count times both ranges, divided by 3600000. It is always
            ' shown with one decimal, whatever the range bands. The leading 1 * leaves the value
            ' unchanged. For example, raw 7200000 with ranges 220 and 5 gives 7200000 * 1100 /
            ' 3600000 = 2200.0.
            TextBox_FKWH1.Text = Format(1 * FKWH(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            ' Energy keeps one decimal even when the range product is under 3, so small totals can
            ' read 0.0 for a while. With ranges 1 and 1, raw 100000 gives about 0.028 and shows
            ' 0.0.
            TextBox_FKWH2.Text = Format(1 * FKWH(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_FKWH3.Text = Format(1 * FKWH(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_FKWH4.Text = Format(1 * FKWH(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            ' The ranges are read again for each energy box. With ranges 100 and 10 and raw 36000,
            ' the value is 36000 * 1000 / 3600000 = 10.0.
            TextBox_FKWH5.Text = Format(1 * FKWH(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_FKWH6.Text = Format(1 * FKWH(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_FKWH7.Text = Format(1 * FKWH(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            ' FKWH is read at indexes 0 to 7, so it needs eight entries.
            TextBox_FKWH8.Text = Format(1 * FKWH(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")


            ' Reverse energy uses the same formula and fixed one decimal as the forward energy
            ' above. For example, raw 3600000 with ranges 1 and 1 shows 1.0.
            TextBox_NKWH1.Text = Format(1 * NKWH(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            ' Reverse energy is shown on its own, and nothing here subtracts it from the forward
            ' value. With ranges 220 and 5, raw 360000 gives 110.0.
            TextBox_NKWH2.Text = Format(1 * NKWH(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH3.Text = Format(1 * NKWH(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH4.Text = Format(1 * NKWH(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH5.Text = Format(1 * NKWH(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH6.Text = Format(1 * NKWH(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH7.Text = Format(1 * NKWH(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            ' NKWH is read at indexes 0 to 7, so it needs eight entries as well.
            TextBox_NKWH8.Text = Format(1 * NKWH(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")

            ' The counter is raised before the test. With calt_all_count at 10, frames 1 to 9 are
            ' added to the sums and checked for new extremes, and the 10th frame takes the Else
            ' branch. That branch shows the averages and clears the window without adding the 10th
            ' frame to any sum. The label therefore never shows calt_all_count itself.
            calt_count += 1
            ' This method reads calt_all_count but never changes it. At 1 or below, calt_count
            ' reaches it on the first frame, so every frame takes the Else branch, and the sums
            ' and extremes keep their reset values.
            If calt_count < calt_all_count Then
                ' d is declared inside this branch, so it exists only while sums are being
                ' gathered.
                Dim d As Integer
                ' The loop runs 0 To 24 inclusive, which covers 25 entries. vi_array and
                ' all_vi_value must both have an index 24, or this line throws on the first
                ' counted frame.
                For d = 0 To 24 Step 1
                    ' Nine frames with raw 1000 each leave 9000 in the sum by the time the window
                    ' closes. Negative readings lower the sum.
                    all_vi_value(d) += vi_array(d)
                Next


                ' Extremes are compared in raw counts, not in scaled units. A text box is
                ' rewritten only when a new extreme arrives, so between changes it keeps the last
                ' value shown. The empty Format pattern gives general number form instead of the
                ' fixed decimals used above. Entries 0 to 7 are scaled by the voltage range.
                If V_array(0) > max_vi_value(0) Then
                    ' The test is strictly greater than, so a reading equal to the stored maximum
                    ' does not rewrite the box. At range 5, a new raw maximum of 6100 shows 3.05
                    ' in general form.
                    max_vi_value(0) = V_array(0)
                    TextBox_maxvi1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                ' On the first frame after a reset, a raw reading above 0 and below 32767 beats
                ' both start values, so both the max box and the min box are rewritten in the same
                ' frame.
                If V_array(0) < min_vi_value(0) Then
                    min_vi_value(0) = V_array(0)
                    TextBox_minvi1.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                ' Entry 1 keeps its own maximum, so each entry's window extremes move
                ' independently of the others.
                If V_array(1) > max_vi_value(1) Then
                    max_vi_value(1) = V_array(1)
                    TextBox_maxvi2.Text = Format(vi_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                ' The minimum for entry 1 is compared, stored and shown from V_array(1), scaled by
                ' the voltage range.
                If V_array(1) < min_vi_value(1) Then
                    min_vi_value(1) = V_array(1)
                    TextBox_minvi2.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If vi_array(2) > max_vi_value(2) Then
                    max_vi_value(2) = V_array(2)
                    TextBox_maxvi3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If vi_array(2) < min_vi_value(2) Then
                    min_vi_value(2) = V_array(2)
                    TextBox_minvi3.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                ' Entries 3 to 6 follow the same steps as entry 0: V_array supplies the
                ' comparison, the stored extreme and the shown value, all at the voltage range.
                If V_array(3) > max_vi_value(3) Then
                    max_vi_value(3) = V_array(3)
                    TextBox_maxvi4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(3) < min_vi_value(3) Then
                    min_vi_value(3) = V_array(3)
                    TextBox_minvi4.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(4) > max_vi_value(4) Then
                    max_vi_value(4) = V_array(4)
                    TextBox_maxvi5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(4) < min_vi_value(4) Then
                    min_vi_value(4) = V_array(4)
                    TextBox_minvi5.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(5) > max_vi_value(5) Then
                    max_vi_value(5) = V_array(5)
                    TextBox_maxvi6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(5) < min_vi_value(5) Then
                    min_vi_value(5) = V_array(5)
                    TextBox_minvi6.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                ' Extremes are kept in raw counts, so changing the voltage range box between
                ' frames does not rewrite these boxes. They keep text scaled at the old range
                ' until a new raw extreme arrives.
                If V_array(6) > max_vi_value(6) Then
                    max_vi_value(6) = V_array(6)
                    TextBox_maxvi7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(6) < min_vi_value(6) Then
                    min_vi_value(6) = V_array(6)
                    TextBox_minvi7.Text = Format(V_array(6) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                If V_array(7) > max_vi_value(7) Then
                    max_vi_value(7) = V_array(7)
                    TextBox_maxvi8.Text = Format(vi_array(7) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                ' The minimum for entry 7 reads V_array(7) for the test, the stored value and the
                ' shown text.
                If V_array(7) < min_vi_value(7) Then
                    min_vi_value(7) = V_array(7)
                    TextBox_minvi8.Text = Format(V_array(7) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                ' From index 8 onward the extremes are scaled by the current range instead of the
                ' voltage range. Comparison is still done in raw counts.
                If vi_array(8) > max_vi_value(8) Then
                    ' From entry 8 up, vi_array supplies the comparison, the stored extreme and
                    ' the shown value. At irange 5, raw 2000 shows 1, not 1.0000, because the
                    ' empty pattern adds no fixed decimals.
                    max_vi_value(8) = vi_array(8)
                    TextBox_maxvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / 10000, "")
                End If
                ' In a window whose readings only rise, no later frame goes below the first
                ' frame's value. The min box then keeps the value from the window's first frame.
                If vi_array(8) < min_vi_value(8) Then
                    min_vi_value(8) = vi_array(8)
                    TextBox_minvi9.Text = Format(vi_array(8) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(9) > max_vi_value(9) Then
                    max_vi_value(9) = vi_array(9)
                    TextBox_maxvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(9) < min_vi_value(9) Then
                    min_vi_value(9) = vi_array(9)
                    TextBox_minvi10.Text = Format(vi_array(9) * Val(TextBox_irange.Text) / 10000, "")
                End If
                ' This method never clears the extreme boxes at a window reset. Each box keeps its
                ' last text until a new extreme in a later window rewrites it.
                If vi_array(10) > max_vi_value(10) Then
                    max_vi_value(10) = vi_array(10)
                    TextBox_maxvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(10) < min_vi_value(10) Then
                    min_vi_value(10) = vi_array(10)
                    TextBox_minvi11.Text = Format(vi_array(10) * Val(TextBox_irange.Text) / 10000, "")
                End If
                ' Changing the irange box between frames does not trigger a rewrite here, since
                ' the comparison is in raw counts. The box keeps text scaled at the old range
                ' until a new extreme comes.
                If vi_array(11) > max_vi_value(11) Then
                    max_vi_value(11) = vi_array(11)
                    TextBox_maxvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(11) < min_vi_value(11) Then
                    min_vi_value(11) = vi_array(11)
                    TextBox_minvi12.Text = Format(vi_array(11) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(12) > max_vi_value(12) Then
                    max_vi_value(12) = vi_array(12)
                    TextBox_maxvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(12) < min_vi_value(12) Then
                    min_vi_value(12) = vi_array(12)
                    TextBox_minvi13.Text = Format(vi_array(12) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(13) > max_vi_value(13) Then
                    max_vi_value(13) = vi_array(13)
                    TextBox_maxvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(13) < min_vi_value(13) Then
                    min_vi_value(13) = vi_array(13)
                    TextBox_minvi14.Text = Format(vi_array(13) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(14) > max_vi_value(14) Then
                    max_vi_value(14) = vi_array(14)
                    TextBox_maxvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(14) < min_vi_value(14) Then
                    min_vi_value(14) = vi_array(14)
                    TextBox_minvi15.Text = Format(vi_array(14) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(15) > max_vi_value(15) Then
                    max_vi_value(15) = vi_array(15)
                    TextBox_maxvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(15) < min_vi_value(15) Then
                    min_vi_value(15) = vi_array(15)
                    TextBox_minvi16.Text = Format(vi_array(15) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(16) > max_vi_value(16) Then
                    max_vi_value(16) = vi_array(16)
                    TextBox_maxvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(16) < min_vi_value(16) Then
                    min_vi_value(16) = vi_array(16)
                    TextBox_minvi17.Text = Format(vi_array(16) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(17) > max_vi_value(17) Then
                    max_vi_value(17) = vi_array(17)
                    ' VB matches names without regard to case, so the upper-case TextBox_MAXVI18
                    ' is the same identifier in any spelling.
                    TextBox_MAXVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(17) < min_vi_value(17) Then
                    min_vi_value(17) = vi_array(17)
                    TextBox_MINVI18.Text = Format(vi_array(17) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(18) > max_vi_value(18) Then
                    max_vi_value(18) = vi_array(18)
                    TextBox_MAXVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(18) < min_vi_value(18) Then
                    min_vi_value(18) = vi_array(18)
                    TextBox_MINVI19.Text = Format(vi_array(18) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(19) > max_vi_value(19) Then
                    max_vi_value(19) = vi_array(19)
                    TextBox_MAXVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(19) < min_vi_value(19) Then
                    min_vi_value(19) = vi_array(19)
                    TextBox_MINVI20.Text = Format(vi_array(19) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(20) > max_vi_value(20) Then
                    max_vi_value(20) = vi_array(20)
                    TextBox_MAXVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(20) < min_vi_value(20) Then
                    min_vi_value(20) = vi_array(20)
                    TextBox_MINVI21.Text = Format(vi_array(20) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(21) > max_vi_value(21) Then
                    max_vi_value(21) = vi_array(21)
                    TextBox_MAXVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(21) < min_vi_value(21) Then
                    min_vi_value(21) = vi_array(21)
                    TextBox_MINVI22.Text = Format(vi_array(21) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(22) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(22) < min_vi_value(22) Then
                    min_vi_value(22) = vi_array(22)
                    TextBox_MINVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(22) > max_vi_value(22) Then
                    max_vi_value(22) = vi_array(22)
                    TextBox_MAXVI23.Text = Format(vi_array(22) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(23) > max_vi_value(23) Then
                    max_vi_value(23) = vi_array(23)
                    TextBox_MAXVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If vi_array(23) < min_vi_value(23) Then
                    min_vi_value(23) = vi_array(23)
                    TextBox_MINVI24.Text = Format(vi_array(23) * Val(TextBox_irange.Text) / 10000, "")
                End If

                ' The label shows how far into the window this frame is, from 1 up to
                ' calt_all_count minus 1. It receives the integer by implicit conversion.
                Label_calt_count.Text = calt_count


            Else
                ' Setting the counter to 0 makes the next frame count as 1 of a new window.
                calt_count = 0


                ' Each average is the window sum minus twice the stored maximum, divided by
                ' calt_all_count minus 3, then scaled by the range box over 10000. For example,
                ' take calt_all_count 10, a sum of 9000 raw and a maximum of 1100 raw. That gives
                ' (9000 - 2200) / 7 = 971.43 raw, and with a range of 5 the box shows about
                ' 0.4857. An empty Format pattern gives general number form, so all digits appear.
                ' The / operator works in Double, so a calt_all_count of 3 makes the divisor zero
                ' without raising an error. The box then gets a non-numeric text.
                TextBox_avgvi1.Text = Format(((all_vi_value(0) - max_vi_value(0) - max_vi_value(0)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' Averages are written only on the frame that closes a window, so between closings
                ' each box keeps the previous window's result. The result goes straight into the
                ' box and is not kept in avg_vi_value.
                TextBox_avgvi2.Text = Format(((all_vi_value(1) - max_vi_value(1) - max_vi_value(1)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi3.Text = Format(((all_vi_value(2) - max_vi_value(2) - max_vi_value(2)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi4.Text = Format(((all_vi_value(3) - max_vi_value(3) - max_vi_value(3)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi5.Text = Format(((all_vi_value(4) - max_vi_value(4) - max_vi_value(4)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' Each average line reads only the window sums and stored maxima. No reading from
                ' the closing frame enters it, since that frame skipped the summing branch.
                TextBox_avgvi6.Text = Format(((all_vi_value(5) - max_vi_value(5) - max_vi_value(5)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi7.Text = Format(((all_vi_value(6) - max_vi_value(6) - max_vi_value(6)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi8.Text = Format(((all_vi_value(7) - max_vi_value(7) - max_vi_value(7)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' Take entry 8 with calt_all_count 10, a sum of 45000 raw and a maximum of 5200
                ' raw. That gives (45000 - 10400) / 7, about 4942.86, and at irange 5 the box
                ' shows about 2.4714 followed by more digits.
                TextBox_avgvi9.Text = Format(((all_vi_value(8) - max_vi_value(8) - max_vi_value(8)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi10.Text = Format(((all_vi_value(9) - max_vi_value(9) - max_vi_value(9)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi11.Text = Format(((all_vi_value(10) - max_vi_value(10) - max_vi_value(10)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi12.Text = Format(((all_vi_value(11) - max_vi_value(11) - max_vi_value(11)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' With calt_all_count 20, frames 1 to 19 are in the sum and the divisor is 17.
                TextBox_avgvi13.Text = Format(((all_vi_value(12) - max_vi_value(12) - max_vi_value(12)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi14.Text = Format(((all_vi_value(13) - max_vi_value(13) - max_vi_value(13)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi15.Text = Format(((all_vi_value(14) - max_vi_value(14) - max_vi_value(14)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' When an entry's maximum stayed at 0 during the window, the line reduces to the
                ' sum over calt_all_count minus 3. A sum of -700 raw at calt_all_count 10 gives
                ' -100 raw before scaling.
                TextBox_avgvi16.Text = Format(((all_vi_value(15) - max_vi_value(15) - max_vi_value(15)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgvi17.Text = Format(((all_vi_value(16) - max_vi_value(16) - max_vi_value(16)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' TextBox_AVGVI18 is written in upper case, which VB treats as the same identifier
                ' as any other spelling of that name.
                TextBox_AVGVI18.Text = Format(((all_vi_value(17) - max_vi_value(17) - max_vi_value(17)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI19.Text = Format(((all_vi_value(18) - max_vi_value(18) - max_vi_value(18)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI20.Text = Format(((all_vi_value(19) - max_vi_value(19) - max_vi_value(19)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                ' TextBoX_AVGVI21 differs only in letter case, which VB ignores when matching
                ' identifiers.
                TextBoX_AVGVI21.Text = Format(((all_vi_value(20) - max_vi_value(20) - max_vi_value(20)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI22.Text = Format(((all_vi_value(21) - max_vi_value(21) - max_vi_value(21)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI23.Text = Format(((all_vi_value(22) - max_vi_value(22) - max_vi_value(22)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_AVGVI24.Text = Format(((all_vi_value(23) - max_vi_value(23) - max_vi_value(23)) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")

                ' After this reset, every max is 0 and every min is 32767. The first frame of the
                ' next window then replaces both, as long as its raw reading lies between 0 and
                ' 32767. A raw reading below 0 cannot become a maximum in a window that starts
                ' from this reset.
                Dim vi_cnt As Integer
                ' The averages above read all_vi_value and max_vi_value before this loop clears
                ' both. Running the loop first would make every average 0. vi_cnt lives only in
                ' this Else block.
                For vi_cnt = 0 To 23 Step 1
                    ' If an entry's readings in the next window are all 0 or below, none beats
                    ' this 0. Its max then stays 0, and the next average subtracts nothing for it.
                    max_vi_value(vi_cnt) = 0
                    ' A reading equal to 32767 is not below this start value, so it does not
                    ' replace it.
                    min_vi_value(vi_cnt) = 32767
                    ' avg_vi_value is only zeroed here. The averages shown above do not pass
                    ' through it.
                    avg_vi_value(vi_cnt) = 0
                    ' Clearing the sums makes each window start fresh. Without it, the next
                    ' window's average would also carry every earlier window's readings.
                    all_vi_value(vi_cnt) = 0

                Next

                ' These maxima start low and minima start high so that the first comparison in the
                ' next window replaces them. The start values differ per quantity. The phase
                ' values use ±32767, the total P uses ±327670, S starts its maximum at 0, power
                ' factor uses ±20000, and the frequency minimum starts at 500000 raw.
                max_pa_value = -32767
                ' This method only resets the pa values and never adds to or compares them. The
                ' maximum starts at -32767, so any reading above that becomes the first maximum
                ' under a strict test.
                min_pa_value = 32767
                avg_pa_value = 0
                all_pa_value = 0
                ' The pb values get the same start points as pa.
                max_pb_value = -32767
                min_pb_value = 32767
                avg_pb_value = 0
                all_pb_value = 0
                ' The pc values get the same start points as pa and pb.
                max_pc_value = -32767
                min_pc_value = 32767
                avg_pc_value = 0
                all_pc_value = 0
                ' The qa values start like pa, with the maximum at -32767 and the minimum at
                ' 32767. The qb and qc values below follow the same pattern.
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
                ' The p group starts ten times wider than the per-phase groups, at -327670 and
                ' 327670, so larger readings can still replace them.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0
                ' S starts its maximum at 0 rather than at a negative number. Under a strict
                ' greater-than test, a reading of 0 or less cannot exceed it.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0
                ' Power factor extremes start at -20000 and 20000 raw, the same scale as PF_array
                ' before it is divided by 10000.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                ' The frequency maximum starts at 0 and the minimum at 500000 raw. Under strict
                ' tests, a reading must be above 0 or below 500000 to replace them.
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0

                ' calt_count was already set to 0 at the start of this branch, and nothing in
                ' between changes it, so it is still 0 here.
                calt_count = 0
            End If
        ElseIf flay_receive_static = 1 Then
            '文本显示
            TextBoxRecieve.Text = TextBoxRecieve.Text + str + vbCrLf


        ElseIf flay_receive_static = 2 Then
            ' Frequency and power factor ignore the range boxes. Frequency is raw / 100 with two
            ' decimals, so raw 5000 shows 50.00. Power factor is raw / 10000 with three decimals,
            ' so raw 9876 shows 0.988 after rounding, and raw -5000 shows -0.500.
            TextBox_F1.Text = Format(F_ARRAY(0) / 100, "0.00")
            ' The two-decimal pattern keeps trailing zeros: raw 4998 shows 49.98 and raw 6000
            ' shows 60.00.
            TextBox_F2.Text = Format(F_ARRAY(1) / 100, "0.00")
            TextBox_F3.Text = Format(F_ARRAY(2) / 100, "0.00")
            TextBox_F4.Text = Format(F_ARRAY(3) / 100, "0.00")
            TextBox_F5.Text = Format(F_ARRAY(4) / 100, "0.00")
            TextBox_F6.Text = Format(F_ARRAY(5) / 100, "0.00")
            TextBox_F7.Text = Format(F_ARRAY(6) / 100, "0.00")
            ' F_ARRAY is read at indexes 0 to 7, so it needs eight entries.
            TextBox_F8.Text = Format(F_ARRAY(7) / 100, "0.00")
            ' Raw 10000 gives 1.000. Nothing clamps the raw value, so raw 12000 shows 1.200.
            TextBox_PF1.Text = Format(PF_array(0) / 10000, "0.000")
            TextBox_PF2.Text = Format(PF_array(1) / 10000, "0.000")
            TextBox_PF3.Text = Format(PF_array(2) / 10000, "0.000")
            TextBox_PF4.Text = Format(PF_array(3) / 10000, "0.000")
            TextBox_PF5.Text = Format(PF_array(4) / 10000, "0.000")
            TextBox_PF6.Text = Format(PF_array(5) / 10000, "0.000")
            ' TextBox_pf7 and TextBox_pf8 are lower-case spellings, which VB matches against the
            ' declared names without regard to case.
            TextBox_pf7.Text = Format(PF_array(6) / 10000, "0.000")
            TextBox_pf8.Text = Format(PF_array(7) / 10000, "0.000")

            ' Q and S use the same product bands and formula as active power in mode 0. For
            ' example, vrange 0.5 and irange 5 give a product of 2.5, which shows four decimals. A
            ' raw 8000 then shows 8000 * 2.5 / 10000 = 2.0000.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3 Then
                ' Q and S share one band in each call because both use the same range product. If
                ' a range box parses to 0, the product is 0, and every Q and S box computes to
                ' zero in this four-decimal branch.
                TextBox_Q1.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_Q2.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_Q3.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_Q4.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' Q keeps its sign, so raw -8000 at a product of 2.5 shows -2.0000.
                TextBox_Q5.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_Q6.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_Q7.Text = Format(Q_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_Q8.Text = Format(Q_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                ' S in this band: a product of 2 with raw 12000 gives 2.4000.
                TextBox_S1.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S2.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S3.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S4.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S5.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S6.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S7.Text = Format(S_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_S8.Text = Format(S_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30 Then
                ' A product of 10 with raw 3000 gives 3.000 for Q.
                TextBox_Q1.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q2.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q3.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q4.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                ' With a product of 20, raw -1500 gives -3.000.
                TextBox_Q5.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q6.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q7.Text = Format(Q_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q8.Text = Format(Q_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                ' S in this band: a product of 25 with raw 4000 gives 10.000.
                TextBox_S1.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S2.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S3.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S4.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S5.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S6.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S7.Text = Format(S_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S8.Text = Format(S_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300 Then
                ' A product of 100 with raw 9999 gives 99.99.
                TextBox_Q1.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q2.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q3.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q4.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q5.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q6.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q7.Text = Format(Q_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q8.Text = Format(Q_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                ' S in this band: a product of 220 with raw 5000 gives 110.00.
                TextBox_S1.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S2.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S3.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S4.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S5.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S6.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S7.Text = Format(S_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S8.Text = Format(S_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000 Then
                ' A product of 1100 with raw 4321 gives 475.31, shown as 475.3.
                TextBox_Q1.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q2.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q3.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q4.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q5.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q6.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q7.Text = Format(Q_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q8.Text = Format(Q_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                ' S in this band: a product of 2000 with raw 1 gives 0.2.
                TextBox_S1.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S2.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S3.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S4.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S5.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S6.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S7.Text = Format(S_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S8.Text = Format(S_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                ' A product of 5000 with raw 7778 gives 3889.
                TextBox_Q1.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q2.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q3.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q4.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q5.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q6.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q7.Text = Format(Q_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q8.Text = Format(Q_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                ' S in this band: a product of 38000 with raw 2500 gives 9500.
                TextBox_S1.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S2.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S3.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S4.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S5.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S6.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S7.Text = Format(S_array(6) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                ' Mode 2 ends after the last S box without touching the window counter, sums or
                ' extremes, so those change only in mode 0.
                TextBox_S8.Text = Format(S_array(7) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
            End If
        ElseIf flay_receive_static = 3 Then

        End If
    End Sub

End Class
