Partial Public Class AGC44
    Inherits Form

    ''' <summary>
    ''' Shows one received frame. str is only displayed and logged, never parsed here. Every number
    ''' shown comes from V_array, I_array, P_array, Q_array, S_array, PF_array, P_ALL, Q_ALL, S_ALL,
    ''' PF_ALL, F and the S_ energy arrays, so those must already hold this frame's values when the
    ''' call is made. The method writes form controls, so Windows Forms requires it to run on the
    ''' thread that created them.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' flay_receive_static decides what a frame does. 0 shows live readings and runs the
        ' statistics, 1 only appends the raw text, and 10 and 11 alternate over the energy totals.
        ' Any other value ignores the frame.
        If (Me.flay_receive_static = 0) Then
            ' In state 0 the box is replaced with the latest frame, whereas state 1 appends to it.
            Me.TextBoxRecieve.Text = str
            ' The counter advances only in state 0. Frames handled in states 1, 10, 11 or any
            ' other state are not counted.
            Me.receive_data_count += 1
            ' The box shows the count after the increment, so the first frame handled in state 0
            ' shows 1. The same value becomes the frame number in the log entry written next, so
            ' the counter box and the log always agree on the number of a logged frame.
            Me.TextBox_receive_count.Text = CStr(Me.receive_data_count)
            ' A frame is logged only while tab index 2 is selected and flay_receive_arer equals
            ' 55. The counter still advances for frames that are not logged, so entry numbers skip
            ' over them. Nothing is back-filled when the tab is opened later.
            If ((Me.TabControl1.SelectedIndex = 2) And (Me.flay_receive_arer = 55)) Then
                ' Hour, minute and second are appended without zero padding, so 09:05:03 appears
                ' as 9:5:3. Each entry holds the prefix, the frame number, the time and then the
                ' frame text, one entry per line.
                Me.RichTextBox_receive.Text = Me.RichTextBox_receive.Text & "接收:第" & Me.receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If
            ' Voltage is shown as raw × vrange / 10000, so a raw 10000 shows the full entered
            ' range. The number of decimals falls as the range grows: 4, 3, 2, 1 or 0 places at
            ' range thresholds 10, 100, 1000 and 10000. This keeps about five significant digits
            ' at full scale. Val turns text with no leading number into 0, which lands in this
            ' first branch and shows every voltage as 0.0000.
            If (Val(Me.TextBox_vrange.Text) < 10) Then
                ' Ranges below 10, including 0 and negative values, use four decimals. Example:
                ' vrange 5 with raw 10000 shows 5.0000, and raw 3333 shows 1.6665.
                Me.TextBox_VA1.Text = Format(Me.V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                ' The twelve slots of V_array map to four groups of three boxes. The digit at the
                ' end of a box name picks the group and the letter picks the phase, so group k
                ' reads indices 3 × (k − 1) to 3 × (k − 1) + 2 in A, B, C order. Example: index 1
                ' is phase B of group 1, and index 10 is phase B of group 4. Current, power, power
                ' factor and energy boxes use the same layout.
                Me.TextBox_vb1.Text = Format(Me.V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_vc1.Text = Format(Me.V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_Va2.Text = Format(Me.V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                ' V_array must hold at least twelve elements. Boxes are written in index order, so
                ' an out-of-range index would stop the call partway through. The boxes already
                ' written would hold this frame's values, and the rest would still show the
                ' previous frame's.
                Me.TextBox_VB2.Text = Format(Me.V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VC2.Text = Format(Me.V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VA3.Text = Format(Me.V_array(6) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                ' Val reads the text again on every call and stops at the first character it
                ' cannot parse. Example: a vrange of "220V" reads as 220. "1,000" reads as 1,
                ' because the comma ends the number, so that entry selects this four-decimal
                ' branch.
                Me.TextBox_VB3.Text = Format(Me.V_array(7) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VC3.Text = Format(Me.V_array(8) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VA4.Text = Format(Me.V_array(9) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                ' Val always treats a period as the decimal point, whatever the culture, while
                ' Format writes the decimal separator of the current culture. On a system whose
                ' separator is a comma, an entry of 2.5 still reads as 2.5, and raw 10000 shows as
                ' 2,5000.
                Me.TextBox_VB4.Text = Format(Me.V_array(10) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VC4.Text = Format(Me.V_array(11) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf (Val(Me.TextBox_vrange.Text) < 100) Then
                ' Example: vrange 57.7 with raw 10000 shows 57.700.
                Me.TextBox_VA1.Text = Format(Me.V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                ' The test is a strict less-than, so a range of exactly 10 lands in this branch
                ' rather than the first. Example: vrange 10 with raw 10000 shows 10.000, and raw
                ' 1234 shows 1.234.
                Me.TextBox_vb1.Text = Format(Me.V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_vc1.Text = Format(Me.V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_Va2.Text = Format(Me.V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                ' Negative raw values keep their sign through the scaling, and the pattern writes
                ' a leading minus. Example: vrange 57.7 with raw -2000 gives -11.54 and shows
                ' -11.540.
                Me.TextBox_VB2.Text = Format(Me.V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VC2.Text = Format(Me.V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VA3.Text = Format(Me.V_array(6) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                ' The multiplication and division are carried out in Double, and rounding happens
                ' only inside Format. Example: vrange 57.7 with raw 3333 gives 19.23141 and shows
                ' 19.231.
                Me.TextBox_VB3.Text = Format(Me.V_array(7) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VC3.Text = Format(Me.V_array(8) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VA4.Text = Format(Me.V_array(9) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                ' Raw values above 10000 give readings above the entered range, and nothing here
                ' clamps them. Example: vrange 57.7 with raw 12000 shows 69.240.
                Me.TextBox_VB4.Text = Format(Me.V_array(10) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VC4.Text = Format(Me.V_array(11) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
            ElseIf (Val(Me.TextBox_vrange.Text) < 1000) Then
                ' Example: vrange 220 with raw 5000 shows 110.00.
                Me.TextBox_VA1.Text = Format(Me.V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                ' A vrange of exactly 100 lands here. Example: vrange 100 with raw 10000 shows
                ' 100.00, and raw 1 shows 0.01, which is the smallest nonzero step this branch can
                ' show at that range.
                Me.TextBox_vb1.Text = Format(Me.V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_vc1.Text = Format(Me.V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_Va2.Text = Format(Me.V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                ' Example at the upper end of this branch: vrange 999 with raw 10000 shows 999.00,
                ' while raw 3 gives 0.2997 and shows 0.30.
                Me.TextBox_VB2.Text = Format(Me.V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VC2.Text = Format(Me.V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VA3.Text = Format(Me.V_array(6) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                ' The branches differ only in decimals, so the same raw reading can look different
                ' when vrange crosses a threshold. Example: raw 5000 shows 49.950 with a vrange of
                ' 99.9 and 50.00 with a vrange of 100.
                Me.TextBox_VB3.Text = Format(Me.V_array(7) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VC3.Text = Format(Me.V_array(8) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VA4.Text = Format(Me.V_array(9) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                ' Format pads the value with trailing zeros up to the fixed count. Example: vrange
                ' 400 with raw 2500 gives exactly 100 and shows 100.00.
                Me.TextBox_VB4.Text = Format(Me.V_array(10) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VC4.Text = Format(Me.V_array(11) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
            ElseIf (Val(Me.TextBox_vrange.Text) < 10000) Then
                ' Example: vrange 1000 with raw 10000 shows 1000.0.
                Me.TextBox_VA1.Text = Format(Me.V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                ' A vrange of exactly 1000 lands here. Example: vrange 6000 with raw 1234 gives
                ' 740.4 and shows 740.4.
                Me.TextBox_vb1.Text = Format(Me.V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_vc1.Text = Format(Me.V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_Va2.Text = Format(Me.V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VB2.Text = Format(Me.V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VC2.Text = Format(Me.V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VA3.Text = Format(Me.V_array(6) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VB3.Text = Format(Me.V_array(7) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VC3.Text = Format(Me.V_array(8) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VA4.Text = Format(Me.V_array(9) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VB4.Text = Format(Me.V_array(10) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VC4.Text = Format(Me.V_array(11) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' Ranges of 10000 and above show whole numbers. Example: vrange 10000 with raw
                ' 12345 shows 12345.
                Me.TextBox_VA1.Text = Format(Me.V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                ' A vrange of exactly 10000 lands here, and the "0" pattern writes no decimal
                ' point. Example: vrange 10000 with raw 3 shows 3, and vrange 20000 with raw 3
                ' shows 6.
                Me.TextBox_vb1.Text = Format(Me.V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_vc1.Text = Format(Me.V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_Va2.Text = Format(Me.V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VB2.Text = Format(Me.V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                ' In this branch a fraction can be lost on screen even though the stored raw value
                ' is untouched. Example: vrange 12000 with raw 7 gives 8.4 and shows 8.
                Me.TextBox_VC2.Text = Format(Me.V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VA3.Text = Format(Me.V_array(6) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VB3.Text = Format(Me.V_array(7) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VC3.Text = Format(Me.V_array(8) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VA4.Text = Format(Me.V_array(9) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VB4.Text = Format(Me.V_array(10) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VC4.Text = Format(Me.V_array(11) * Val(Me.TextBox_vrange.Text) / 10000, "0")
            End If
            ' Current follows the same rule with irange: raw × irange / 10000, with 4 down to 0
            ' decimals at thresholds 10, 100, 1000 and 10000. Example: irange 5 with raw 2000
            ' shows 1.0000.
            If (Val(Me.TextBox_irange.Text) < 10) Then
                ' Current goes to its own twelve boxes with the same index layout as voltage. Its
                ' branch depends on irange alone, so voltage and current can show different
                ' numbers of decimals in the same frame. Example: vrange 220 and irange 5 give
                ' voltages with two decimals and currents with four.
                Me.TextBox_IA1.Text = Format(Me.I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_ib1.Text = Format(Me.I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_ic1.Text = Format(Me.I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                ' Example in this branch: irange 1 with raw 7500 shows 0.7500, and raw 10000 shows
                ' 1.0000, which is the full entered range.
                Me.TextBox_Ia2.Text = Format(Me.I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IB2.Text = Format(Me.I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IC2.Text = Format(Me.I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                ' A negative irange also lands here, because the only test is less-than-10. The
                ' currents then show with the opposite sign to the raw values. Example: irange -5
                ' with raw 2000 shows -1.0000.
                Me.TextBox_IA3.Text = Format(Me.I_array(6) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IB3.Text = Format(Me.I_array(7) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IC3.Text = Format(Me.I_array(8) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IA4.Text = Format(Me.I_array(9) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IB4.Text = Format(Me.I_array(10) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IC4.Text = Format(Me.I_array(11) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
            ElseIf (Val(Me.TextBox_irange.Text) < 100) Then
                ' Example: irange 20 with raw 10000 shows 20.000.
                Me.TextBox_IA1.Text = Format(Me.I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                ' An irange of exactly 10 lands here. Example: irange 10 with raw 2500 shows
                ' 2.500.
                Me.TextBox_ib1.Text = Format(Me.I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_ic1.Text = Format(Me.I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_Ia2.Text = Format(Me.I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IB2.Text = Format(Me.I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IC2.Text = Format(Me.I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IA3.Text = Format(Me.I_array(6) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IB3.Text = Format(Me.I_array(7) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IC3.Text = Format(Me.I_array(8) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IA4.Text = Format(Me.I_array(9) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IB4.Text = Format(Me.I_array(10) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IC4.Text = Format(Me.I_array(11) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
            ElseIf (Val(Me.TextBox_irange.Text) < 1000) Then
                ' An irange from 100 up to, but not including, 1000 uses two decimals. Example:
                ' irange 200 with raw 2500 shows 50.00.
                Me.TextBox_IA1.Text = Format(Me.I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_ib1.Text = Format(Me.I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_ic1.Text = Format(Me.I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_Ia2.Text = Format(Me.I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IB2.Text = Format(Me.I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IC2.Text = Format(Me.I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IA3.Text = Format(Me.I_array(6) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IB3.Text = Format(Me.I_array(7) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IC3.Text = Format(Me.I_array(8) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IA4.Text = Format(Me.I_array(9) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IB4.Text = Format(Me.I_array(10) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IC4.Text = Format(Me.I_array(11) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
            ElseIf (Val(Me.TextBox_irange.Text) < 10000) Then
                ' An irange from 1000 up to, but not including, 10000 uses one decimal. Example:
                ' irange 1000 with raw 1234 gives 123.4 and shows 123.4.
                Me.TextBox_IA1.Text = Format(Me.I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_ib1.Text = Format(Me.I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_ic1.Text = Format(Me.I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_Ia2.Text = Format(Me.I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IB2.Text = Format(Me.I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IC2.Text = Format(Me.I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IA3.Text = Format(Me.I_array(6) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IB3.Text = Format(Me.I_array(7) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IC3.Text = Format(Me.I_array(8) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IA4.Text = Format(Me.I_array(9) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IB4.Text = Format(Me.I_array(10) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IC4.Text = Format(Me.I_array(11) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
            Else
                ' An irange of 10000 or more shows whole numbers. Example: irange 10000 with raw
                ' 2500 shows 2500.
                Me.TextBox_IA1.Text = Format(Me.I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_ib1.Text = Format(Me.I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_ic1.Text = Format(Me.I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_Ia2.Text = Format(Me.I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IB2.Text = Format(Me.I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IC2.Text = Format(Me.I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IA3.Text = Format(Me.I_array(6) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IB3.Text = Format(Me.I_array(7) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IC3.Text = Format(Me.I_array(8) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IA4.Text = Format(Me.I_array(9) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IB4.Text = Format(Me.I_array(10) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IC4.Text = Format(Me.I_array(11) * Val(Me.TextBox_irange.Text) / 10000, "0")
            End If
            ' P, Q and S scale by vrange × irange / 10000. The number of decimals depends on that
            ' product, at thresholds 3, 30, 300 and 3000, not on either range alone. Example:
            ' vrange 220 and irange 5 give 1100, so the fourth branch applies and raw 10000 shows
            ' 1100.0. A non-numeric entry in either box makes the product 0, and every value shows
            ' 0.0000.
            If (Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 3) Then
                ' Example: vrange 1 and irange 2 give a product of 2, so raw 10000 shows 2.0000.
                Me.TextBox_PA1.Text = Format((((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                ' The P, Q and S rows use the same index layout as voltage and current: boxes
                ' ending in 1 take indices 0 to 2, through boxes ending in 4 with indices 9 to 11.
                ' All 36 boxes written in one branch share one decimal count, because the branch
                ' is chosen once for the product.
                Me.TextBox_pb1.Text = Format((((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_pc1.Text = Format((((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_Pa2.Text = Format((((Me.P_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                ' The expression is evaluated left to right in Double: raw × vrange, then ×
                ' irange, then / 10000. Example: vrange 0.5 and irange 4 give a product of 2, so
                ' raw 10000 shows 2.0000 and raw 1 shows 0.0002.
                Me.TextBox_PB2.Text = Format((((Me.P_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_PC2.Text = Format((((Me.P_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_PA3.Text = Format((((Me.P_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                ' The branch depends on the product, so changing either box can move the display
                ' across a threshold. Example: vrange 1 with irange 2.9 gives 2.9 and four
                ' decimals, while raising irange to 3 gives a product of 3, which falls to the
                ' three-decimal branch.
                Me.TextBox_PB3.Text = Format((((Me.P_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_PC3.Text = Format((((Me.P_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_PA4.Text = Format((((Me.P_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_PB4.Text = Format((((Me.P_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_PC4.Text = Format((((Me.P_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                ' Reactive values use the same scale and the same decimals as active values.
                ' Example: a product of 2 with raw Q of -5000 shows -1.0000, carrying the sign of
                ' the raw value.
                Me.TextBox_QA1.Text = Format((((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_qb1.Text = Format((((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_qc1.Text = Format((((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_Qa2.Text = Format((((Me.Q_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QB2.Text = Format((((Me.Q_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QC2.Text = Format((((Me.Q_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QA3.Text = Format((((Me.Q_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QB3.Text = Format((((Me.Q_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QC3.Text = Format((((Me.Q_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QA4.Text = Format((((Me.Q_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QB4.Text = Format((((Me.Q_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_QC4.Text = Format((((Me.Q_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                ' Apparent values use the same scale again, so equal raw numbers in P_array,
                ' Q_array and S_array produce equal text. Any difference between the P, Q and S
                ' boxes on screen comes only from the raw arrays.
                Me.TextBox_SA1.Text = Format((((Me.S_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_sb1.Text = Format((((Me.S_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_sc1.Text = Format((((Me.S_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_Sa2.Text = Format((((Me.S_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SB2.Text = Format((((Me.S_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SC2.Text = Format((((Me.S_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SA3.Text = Format((((Me.S_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SB3.Text = Format((((Me.S_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SC3.Text = Format((((Me.S_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SA4.Text = Format((((Me.S_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SB4.Text = Format((((Me.S_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
                Me.TextBox_SC4.Text = Format((((Me.S_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0000")
            ElseIf (Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 30) Then
                ' Products from 3 up to, but not including, 30 use three decimals. Example: vrange
                ' 5 and irange 5 give 25, so raw 10000 shows 25.000 and raw 4000 shows 10.000.
                Me.TextBox_PA1.Text = Format((((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_pb1.Text = Format((((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_pc1.Text = Format((((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_Pa2.Text = Format((((Me.P_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PB2.Text = Format((((Me.P_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PC2.Text = Format((((Me.P_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PA3.Text = Format((((Me.P_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PB3.Text = Format((((Me.P_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PC3.Text = Format((((Me.P_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PA4.Text = Format((((Me.P_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PB4.Text = Format((((Me.P_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_PC4.Text = Format((((Me.P_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                ' Example: a product of 10, such as vrange 10 and irange 1, with raw Q of 1234
                ' shows 1.234.
                Me.TextBox_QA1.Text = Format((((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_qb1.Text = Format((((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_qc1.Text = Format((((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_Qa2.Text = Format((((Me.Q_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QB2.Text = Format((((Me.Q_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QC2.Text = Format((((Me.Q_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QA3.Text = Format((((Me.Q_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QB3.Text = Format((((Me.Q_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QC3.Text = Format((((Me.Q_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QA4.Text = Format((((Me.Q_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QB4.Text = Format((((Me.Q_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_QC4.Text = Format((((Me.Q_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                ' Example: vrange 57.7 and irange 0.5 give 28.85, which is still below 30, so raw
                ' S of 10000 shows 28.850.
                Me.TextBox_SA1.Text = Format((((Me.S_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_sb1.Text = Format((((Me.S_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_sc1.Text = Format((((Me.S_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_Sa2.Text = Format((((Me.S_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SB2.Text = Format((((Me.S_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SC2.Text = Format((((Me.S_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SA3.Text = Format((((Me.S_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SB3.Text = Format((((Me.S_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SC3.Text = Format((((Me.S_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SA4.Text = Format((((Me.S_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SB4.Text = Format((((Me.S_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
                Me.TextBox_SC4.Text = Format((((Me.S_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.000")
            ElseIf (Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 300) Then
                ' Example: vrange 100 and irange 1 give 100, so raw 5000 shows 50.00.
                Me.TextBox_PA1.Text = Format((((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                ' Products from 30 up to, but not including, 300 use two decimals. Example: vrange
                ' 57.7 and irange 1 give 57.7, so raw 10000 shows 57.70.
                Me.TextBox_pb1.Text = Format((((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_pc1.Text = Format((((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_Pa2.Text = Format((((Me.P_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PB2.Text = Format((((Me.P_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PC2.Text = Format((((Me.P_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PA3.Text = Format((((Me.P_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PB3.Text = Format((((Me.P_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PC3.Text = Format((((Me.P_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PA4.Text = Format((((Me.P_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PB4.Text = Format((((Me.P_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_PC4.Text = Format((((Me.P_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                ' Example near the top of this band: vrange 57.7 and irange 5 give 288.5, so raw Q
                ' of -2600 gives -75.01 and shows -75.01.
                Me.TextBox_QA1.Text = Format((((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_qb1.Text = Format((((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_qc1.Text = Format((((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_Qa2.Text = Format((((Me.Q_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QB2.Text = Format((((Me.Q_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QC2.Text = Format((((Me.Q_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QA3.Text = Format((((Me.Q_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QB3.Text = Format((((Me.Q_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QC3.Text = Format((((Me.Q_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QA4.Text = Format((((Me.Q_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QB4.Text = Format((((Me.Q_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_QC4.Text = Format((((Me.Q_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SA1.Text = Format((((Me.S_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_sb1.Text = Format((((Me.S_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_sc1.Text = Format((((Me.S_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_Sa2.Text = Format((((Me.S_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SB2.Text = Format((((Me.S_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SC2.Text = Format((((Me.S_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SA3.Text = Format((((Me.S_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SB3.Text = Format((((Me.S_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SC3.Text = Format((((Me.S_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SA4.Text = Format((((Me.S_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SB4.Text = Format((((Me.S_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
                Me.TextBox_SC4.Text = Format((((Me.S_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.00")
            ElseIf (Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 3000) Then
                ' Products from 300 up to, but not including, 3000 use one decimal. Example:
                ' vrange 100 and irange 5 give 500, so raw 7770 shows 388.5.
                Me.TextBox_PA1.Text = Format((((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_pb1.Text = Format((((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_pc1.Text = Format((((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_Pa2.Text = Format((((Me.P_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PB2.Text = Format((((Me.P_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PC2.Text = Format((((Me.P_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PA3.Text = Format((((Me.P_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PB3.Text = Format((((Me.P_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PC3.Text = Format((((Me.P_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PA4.Text = Format((((Me.P_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PB4.Text = Format((((Me.P_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_PC4.Text = Format((((Me.P_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                ' Example: vrange 220 and irange 10 give 2200, so raw Q of 1000 shows 220.0.
                Me.TextBox_QA1.Text = Format((((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_qb1.Text = Format((((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_qc1.Text = Format((((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_Qa2.Text = Format((((Me.Q_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QB2.Text = Format((((Me.Q_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QC2.Text = Format((((Me.Q_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QA3.Text = Format((((Me.Q_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QB3.Text = Format((((Me.Q_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QC3.Text = Format((((Me.Q_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QA4.Text = Format((((Me.Q_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QB4.Text = Format((((Me.Q_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_QC4.Text = Format((((Me.Q_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SA1.Text = Format((((Me.S_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_sb1.Text = Format((((Me.S_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_sc1.Text = Format((((Me.S_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_Sa2.Text = Format((((Me.S_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SB2.Text = Format((((Me.S_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SC2.Text = Format((((Me.S_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SA3.Text = Format((((Me.S_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SB3.Text = Format((((Me.S_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SC3.Text = Format((((Me.S_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SA4.Text = Format((((Me.S_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SB4.Text = Format((((Me.S_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
                Me.TextBox_SC4.Text = Format((((Me.S_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0.0")
            Else
                ' Products of 3000 and above show whole numbers. Example: vrange 380 and irange 10
                ' give 3800, so raw 10000 shows 3800.
                Me.TextBox_PA1.Text = Format((((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                ' Example in the top band: vrange 10000 and irange 1 give 10000, so raw 1 shows 1
                ' and raw 12345 shows 12345.
                Me.TextBox_pb1.Text = Format((((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_pc1.Text = Format((((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_Pa2.Text = Format((((Me.P_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PB2.Text = Format((((Me.P_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PC2.Text = Format((((Me.P_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PA3.Text = Format((((Me.P_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PB3.Text = Format((((Me.P_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PC3.Text = Format((((Me.P_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PA4.Text = Format((((Me.P_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PB4.Text = Format((((Me.P_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_PC4.Text = Format((((Me.P_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                ' Rounding to whole numbers applies to Q and S in this band as well. Example: a
                ' product of 3800 with raw Q of 13 gives 4.94 and shows 5.
                Me.TextBox_QA1.Text = Format((((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_qb1.Text = Format((((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_qc1.Text = Format((((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_Qa2.Text = Format((((Me.Q_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QB2.Text = Format((((Me.Q_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QC2.Text = Format((((Me.Q_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QA3.Text = Format((((Me.Q_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QB3.Text = Format((((Me.Q_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QC3.Text = Format((((Me.Q_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QA4.Text = Format((((Me.Q_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QB4.Text = Format((((Me.Q_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_QC4.Text = Format((((Me.Q_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SA1.Text = Format((((Me.S_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_sb1.Text = Format((((Me.S_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_sc1.Text = Format((((Me.S_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_Sa2.Text = Format((((Me.S_array(3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SB2.Text = Format((((Me.S_array(4) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SC2.Text = Format((((Me.S_array(5) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SA3.Text = Format((((Me.S_array(6) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SB3.Text = Format((((Me.S_array(7) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SC3.Text = Format((((Me.S_array(8) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SA4.Text = Format((((Me.S_array(9) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SB4.Text = Format((((Me.S_array(10) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
                Me.TextBox_SC4.Text = Format((((Me.S_array(11) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000), "0")
            End If
            ' Power factor ignores both ranges and is shown as raw / 10000 with three decimals.
            ' Example: raw 9850 shows 0.985, and raw -5000 shows -0.500.
            Me.TextBox_PFA1.Text = Format(Me.PF_array(0) / 10000, "0.000")
            ' Each power-factor box reads the same index as the P, Q and S boxes with the same
            ' suffix, so PF index 4 belongs to phase B of group 2. Three decimals drop one digit
            ' of raw resolution. Example: raw 9999 gives 0.9999 and shows 1.000.
            Me.TextBox_pfb1.Text = Format(Me.PF_array(1) / 10000, "0.000")
            Me.TextBox_pfc1.Text = Format(Me.PF_array(2) / 10000, "0.000")
            Me.TextBox_PFA2.Text = Format(Me.PF_array(3) / 10000, "0.000")
            Me.TextBox_PFB2.Text = Format(Me.PF_array(4) / 10000, "0.000")
            Me.TextBox_PFC2.Text = Format(Me.PF_array(5) / 10000, "0.000")
            Me.TextBox_PFA3.Text = Format(Me.PF_array(6) / 10000, "0.000")
            Me.TextBox_PFB3.Text = Format(Me.PF_array(7) / 10000, "0.000")
            Me.TextBox_PFC3.Text = Format(Me.PF_array(8) / 10000, "0.000")
            Me.TextBox_PFA4.Text = Format(Me.PF_array(9) / 10000, "0.000")
            Me.TextBox_PFB4.Text = Format(Me.PF_array(10) / 10000, "0.000")
            Me.TextBox_PFC4.Text = Format(Me.PF_array(11) / 10000, "0.000")
            ' By this point the frame has written 72 live boxes: twelve each for voltage, current
            ' and power factor, and 36 for P, Q and S. calt_count counts frames within the current
            ' statistics window, separately from receive_data_count. It advances only here in
            ' state 0.
            Me.calt_count += 1
            ' calt_count is raised before this test. With calt_all_count 10, the frames counted 1
            ' through 9 are accumulated, and the frame that brings the count to 10 falls to the
            ' Else branch. That frame only closes the window: its own values enter neither the
            ' sums nor the extremes. A calt_all_count of 1 or less sends every frame to the Else
            ' branch, so no window ever accumulates.
            If (Me.calt_count < Me.calt_all_count) Then
                ' Only array indices 0 to 2 and the totals P_ALL, Q_ALL, S_ALL, PF_ALL and F feed
                ' the statistics. Indices 3 to 11 are display only.
                Me.all_ia_value = (Me.all_ia_value + Me.I_array(0))
                ' The sums add raw array values with no scaling, so a range change during a window
                ' does not alter them. Scaling is applied once, when the averages are written as
                ' the window closes.
                Me.all_ib_value = (Me.all_ib_value + Me.I_array(1))
                Me.all_ic_value = (Me.all_ic_value + Me.I_array(2))
                Me.all_va_value = (Me.all_va_value + Me.V_array(0))
                Me.all_vb_value = (Me.all_vb_value + Me.V_array(1))
                Me.all_vc_value = (Me.all_vc_value + Me.V_array(2))
                ' Per-phase power samples are signed, so these sums can fall below zero. The
                ' trimmed average then divides whatever signed total remains after the extremes
                ' are removed.
                Me.all_pa_value = (Me.all_pa_value + Me.P_array(0))
                Me.all_pb_value = (Me.all_pb_value + Me.P_array(1))
                Me.all_pc_value = (Me.all_pc_value + Me.P_array(2))
                Me.all_qa_value = (Me.all_qa_value + Me.Q_array(0))
                Me.all_qb_value = (Me.all_qb_value + Me.Q_array(1))
                Me.all_qc_value = (Me.all_qc_value + Me.Q_array(2))
                ' The three power totals are summed here for the trimmed averages of total P, Q
                ' and S. They are kept apart from the per-phase sums.
                Me.all_p_value = (Me.all_p_value + Me.P_ALL)
                Me.all_q_value = (Me.all_q_value + Me.Q_ALL)
                Me.all_s_value = (Me.all_s_value + Me.S_ALL)
                Me.all_pf_value = (Me.all_pf_value + Me.PF_ALL)
                Me.all_f_value = (Me.all_f_value + Me.F)
                ' Extremes are compared and stored in raw units, and the text is scaled with the
                ' range in effect at that frame. If the range is changed mid-window, extreme text
                ' written earlier stays at the old scale, while the window average uses the range
                ' in effect when the window closes. The box is rewritten only when a sample beats
                ' the stored value, so after a reset it keeps the previous window's text until
                ' that happens. Example: irange 5 and raw 5230 show 2.615.
                If (Me.I_array(0) > Me.max_ia_value) Then
                    ' A sample equal to the stored maximum does not replace it, because the test
                    ' is strict. The box therefore keeps the text written when that value first
                    ' appeared, scaled with the range in effect at that frame.
                    Me.max_ia_value = Me.I_array(0)
                    Me.TextBox_maxia.Text = Format((Me.I_array(0) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' Each bound has its own If rather than an ElseIf, so one sample can set both the
                ' maximum and the minimum. This always happens for the first in-band sample after
                ' a reset.
                If (Me.I_array(0) < Me.min_ia_value) Then
                    ' A raw current of 32767 or more can never become the minimum, because the
                    ' reset value is 32767 and the test is strict. A window made only of such
                    ' samples keeps 32767 as its minimum, and the trimmed average subtracts that
                    ' 32767.
                    Me.min_ia_value = Me.I_array(0)
                    Me.TextBox_minia.Text = Format((Me.I_array(0) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' Phases B and C repeat the phase A logic with indices 1 and 2. Each phase keeps
                ' its own maximum and minimum fields, so the three phases are trimmed
                ' independently of one another.
                If (Me.I_array(1) > Me.max_ib_value) Then
                    Me.max_ib_value = Me.I_array(1)
                    Me.TextBox_maxib.Text = Format((Me.I_array(1) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.I_array(1) < Me.min_ib_value) Then
                    Me.min_ib_value = Me.I_array(1)
                    Me.TextBox_minib.Text = Format((Me.I_array(1) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.I_array(2) > Me.max_ic_value) Then
                    Me.max_ic_value = Me.I_array(2)
                    Me.TextBox_maxic.Text = Format((Me.I_array(2) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.I_array(2) < Me.min_ic_value) Then
                    Me.min_ic_value = Me.I_array(2)
                    Me.TextBox_minic.Text = Format((Me.I_array(2) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' Voltage extremes are scaled by vrange alone, the same as the live voltage boxes.
                ' Example: vrange 220 with raw 10100 stores 10100 and passes 10100 × 220 / 10000 =
                ' 222.2 to Format.
                If (Me.V_array(0) > Me.max_va_value) Then
                    Me.max_va_value = Me.V_array(0)
                    Me.TextBox_maxva.Text = Format((Me.V_array(0) * Val(Me.TextBox_vrange.Text)) / 10000, "")
                End If
                ' A voltage sample of 0 never becomes the maximum, because the maximum also starts
                ' at 0 and the test is strict. The same sample still becomes the minimum if it is
                ' the lowest value seen.
                If (Me.V_array(0) < Me.min_va_value) Then
                    Me.min_va_value = Me.V_array(0)
                    Me.TextBox_minva.Text = Format((Me.V_array(0) * Val(Me.TextBox_vrange.Text)) / 10000, "")
                End If
                If (Me.V_array(1) > Me.max_vb_value) Then
                    Me.max_vb_value = Me.V_array(1)
                    Me.TextBox_maxvb.Text = Format((Me.V_array(1) * Val(Me.TextBox_vrange.Text)) / 10000, "")
                End If
                If (Me.V_array(1) < Me.min_vb_value) Then
                    Me.min_vb_value = Me.V_array(1)
                    Me.TextBox_minvb.Text = Format((Me.V_array(1) * Val(Me.TextBox_vrange.Text)) / 10000, "")
                End If
                If (Me.V_array(2) > Me.max_vc_value) Then
                    Me.max_vc_value = Me.V_array(2)
                    Me.TextBox_maxvc.Text = Format((Me.V_array(2) * Val(Me.TextBox_vrange.Text)) / 10000, "")
                End If
                If (Me.V_array(2) < Me.min_vc_value) Then
                    Me.min_vc_value = Me.V_array(2)
                    Me.TextBox_minvc.Text = Format((Me.V_array(2) * Val(Me.TextBox_vrange.Text)) / 10000, "")
                End If
                ' Per-phase active power starts its maximum at -32767, so a first sample such as
                ' -100 becomes the maximum. Because -100 is also below 32767, the same sample
                ' becomes the minimum too.
                If (Me.P_array(0) > Me.max_pa_value) Then
                    Me.max_pa_value = Me.P_array(0)
                    ' Per-phase power extremes also have no factor of 3, unlike the totals further
                    ' down. Example: raw 8000 with vrange 220 and irange 5 shows 880.
                    Me.TextBox_maxpa.Text = Format(((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.P_array(0) < Me.min_pa_value) Then
                    Me.min_pa_value = Me.P_array(0)
                    Me.TextBox_minpa.Text = Format(((Me.P_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.P_array(1) > Me.max_pb_value) Then
                    Me.max_pb_value = Me.P_array(1)
                    Me.TextBox_maxpb.Text = Format(((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.P_array(1) < Me.min_pb_value) Then
                    Me.min_pb_value = Me.P_array(1)
                    Me.TextBox_minpb.Text = Format(((Me.P_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.P_array(2) > Me.max_pc_value) Then
                    Me.max_pc_value = Me.P_array(2)
                    Me.TextBox_maxpc.Text = Format(((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.P_array(2) < Me.min_pc_value) Then
                    Me.min_pc_value = Me.P_array(2)
                    Me.TextBox_minpc.Text = Format(((Me.P_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' Reactive extremes follow the same rules as active power, using Q_array and the
                ' same reset values of -32767 and 32767.
                If (Me.Q_array(0) > Me.max_qa_value) Then
                    Me.max_qa_value = Me.Q_array(0)
                    Me.TextBox_maxqa.Text = Format(((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.Q_array(0) < Me.min_qa_value) Then
                    Me.min_qa_value = Me.Q_array(0)
                    Me.TextBox_minqa.Text = Format(((Me.Q_array(0) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.Q_array(1) > Me.max_qb_value) Then
                    Me.max_qb_value = Me.Q_array(1)
                    Me.TextBox_maxqb.Text = Format(((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.Q_array(1) < Me.min_qb_value) Then
                    Me.min_qb_value = Me.Q_array(1)
                    Me.TextBox_minqb.Text = Format(((Me.Q_array(1) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.Q_array(2) > Me.max_qc_value) Then
                    Me.max_qc_value = Me.Q_array(2)
                    Me.TextBox_maxqc.Text = Format(((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.Q_array(2) < Me.min_qc_value) Then
                    Me.min_qc_value = Me.Q_array(2)
                    Me.TextBox_minqc.Text = Format(((Me.Q_array(2) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' P_ALL is compared against a band ten times wider than the per-phase band. Any
                ' total above -327670 replaces the reset maximum on the window's first accumulated
                ' frame.
                If (Me.P_ALL > Me.max_p_value) Then
                    Me.max_p_value = Me.P_ALL
                    ' Total P, Q and S values get an extra factor of 3 on top of vrange × irange /
                    ' 10000. Example: P_ALL 5000 with vrange 220 and irange 5 gives 5000 × 3 × 220
                    ' × 5 / 10000 = 1650.
                    Me.TextBox_maxp.Text = Format((((Me.P_ALL * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' The P_ALL minimum starts at 327670, so any total below that replaces it on the
                ' first frame. The minimum text gets the factor of 3 as well. Example: P_ALL of
                ' -200 with vrange 220 and irange 5 passes -200 × 3 × 1100 / 10000 = -66 to
                ' Format.
                If (Me.P_ALL < Me.min_p_value) Then
                    Me.min_p_value = Me.P_ALL
                    Me.TextBox_minp.Text = Format((((Me.P_ALL * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' Total Q extremes use the same factor of 3 and the same vrange × irange / 10000
                ' scale as total P and S, so all six total boxes share one scale.
                If (Me.Q_ALL > Me.max_q_value) Then
                    Me.max_q_value = Me.Q_ALL
                    Me.TextBox_maxq.Text = Format((((Me.Q_ALL * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.Q_ALL < Me.min_q_value) Then
                    Me.min_q_value = Me.Q_ALL
                    Me.TextBox_minq.Text = Format((((Me.Q_ALL * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.S_ALL > Me.max_s_value) Then
                    Me.max_s_value = Me.S_ALL
                    Me.TextBox_maxs.Text = Format((((Me.S_ALL * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                If (Me.S_ALL < Me.min_s_value) Then
                    Me.min_s_value = Me.S_ALL
                    Me.TextBox_mins.Text = Format((((Me.S_ALL * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                End If
                ' Power-factor extremes are divided by 10000 and take no range factor. Example: a
                ' PF_ALL of 9850 passes 0.985 to Format.
                If (Me.PF_ALL > Me.max_pf_value) Then
                    Me.max_pf_value = Me.PF_ALL
                    Me.TextBox_maxpf.Text = Format(Me.PF_ALL / 10000, "")
                End If
                ' Power factor is compared in raw signed units, so -9000 counts as lower than 5000
                ' even though its magnitude is larger. The minimum therefore tracks the most
                ' negative raw value, not the value furthest from 1.
                If (Me.PF_ALL < Me.min_pf_value) Then
                    Me.min_pf_value = Me.PF_ALL
                    Me.TextBox_minpf.Text = Format(Me.PF_ALL / 10000, "")
                End If
                ' Frequency starts its maximum at 0 and its minimum at 500000. A window whose
                ' first accumulated frame has an F of 5000 sets both extremes from that one frame.
                If (Me.F > Me.max_f_value) Then
                    Me.max_f_value = Me.F
                    ' Frequency is shown as raw / 100. Example: raw 5000 shows 50.
                    Me.TextBox_maxf.Text = Format(Me.F / 100, "")
                End If
                If (Me.F < Me.min_f_value) Then
                    Me.min_f_value = Me.F
                    Me.TextBox_minf.Text = Format(Me.F / 100, "")
                    Return
                End If
            Else
                ' The averages below read the sums and extremes of the window that just ended.
                ' They must be written before the reset that follows clears those fields. If the
                ' reset came first, the boxes would average an empty window.
                Me.calt_count = 0
                ' The trimmed average drops the window's single largest and smallest raw sample.
                ' calt_all_count - 1 samples were summed, because the closing frame is not added,
                ' so removing two leaves calt_all_count - 3 as the divisor. Example with
                ' calt_all_count 10: raw currents 100, 102, 98, 101, 99, 100, 130, 70, 100 sum to
                ' 900. Removing 130 and 70 gives 700 / 7 = 100, and with an irange of 5 the box
                ' shows 0.05. calt_all_count must be above 3. At 3 the divisor is zero, and
                ' because this is Double division the result is Infinity or NaN rather than an
                ' exception.
                Me.TextBox_avgia.Text = Format((CDbl((Me.all_ia_value - Me.max_ia_value) - Me.min_ia_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_irange.Text) / 10000, "")
                ' Phases B and C use the same trimmed formula with their own sums and extremes.
                ' The subtraction is done on the raw fields inside CDbl, and only the quotient is
                ' scaled by irange.
                Me.TextBox_avgib.Text = Format((CDbl((Me.all_ib_value - Me.max_ib_value) - Me.min_ib_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_irange.Text) / 10000, "")
                Me.TextBox_avgic.Text = Format((CDbl((Me.all_ic_value - Me.max_ic_value) - Me.min_ic_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_irange.Text) / 10000, "")
                ' Voltage averages scale by vrange alone. Example: a trimmed sum of 70000 over 7
                ' samples is a raw mean of 10000, which shows the full range, such as 220 for a
                ' vrange of 220.
                Me.TextBox_avgva.Text = Format((CDbl((Me.all_va_value - Me.max_va_value) - Me.min_va_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text) / 10000, "")
                ' The divisor follows calt_all_count. Example with calt_all_count 20: 19 samples
                ' are summed, and the divisor is 17. Raw voltages summing to 190000 with a maximum
                ' of 10400 and a minimum of 9600 leave 170000 / 17 = 10000, which shows the full
                ' vrange.
                Me.TextBox_avgvb.Text = Format((CDbl((Me.all_vb_value - Me.max_vb_value) - Me.min_vb_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text) / 10000, "")
                Me.TextBox_avgvc.Text = Format((CDbl((Me.all_vc_value - Me.max_vc_value) - Me.min_vc_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text) / 10000, "")
                ' Per-phase power averages use vrange × irange / 10000 with no factor of 3.
                ' Example: a trimmed raw mean of 4000 with vrange 220 and irange 5 shows 4000 ×
                ' 1100 / 10000 = 440.
                Me.TextBox_avgpa.Text = Format((((CDbl((Me.all_pa_value - Me.max_pa_value) - Me.min_pa_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                ' Per-phase P and Q averages use the same trim and divisor as current and voltage,
                ' then the vrange × irange scale. If the maximum stayed at its reset value of
                ' -32767, subtracting it adds 32767 to the trimmed sum.
                Me.TextBox_avgpb.Text = Format((((CDbl((Me.all_pb_value - Me.max_pb_value) - Me.min_pb_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                Me.TextBox_avgpc.Text = Format((((CDbl((Me.all_pc_value - Me.max_pc_value) - Me.min_pc_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                Me.TextBox_avgqa.Text = Format((((CDbl((Me.all_qa_value - Me.max_qa_value) - Me.min_qa_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                Me.TextBox_avgqb.Text = Format((((CDbl((Me.all_qb_value - Me.max_qb_value) - Me.min_qb_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                Me.TextBox_avgqc.Text = Format((((CDbl((Me.all_qc_value - Me.max_qc_value) - Me.min_qc_value) / CDbl((Me.calt_all_count - 3))) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                ' The averages use the same factor of 3 as the total extremes, so the average,
                ' maximum and minimum of a total stay on one scale. Example: a trimmed raw mean of
                ' 5000 with vrange 220 and irange 5 shows 1650.
                Me.TextBox_avgp.Text = Format(((((CDbl((Me.all_p_value - Me.max_p_value) - Me.min_p_value) / CDbl((Me.calt_all_count - 3))) * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                ' Total Q and S averages follow the total P formula. Example with calt_all_count
                ' 10: nine Q_ALL samples summing to 9000 with extremes 1500 and 500 leave 7000 / 7
                ' = 1000. Multiplied by 3 × 220 × 5 / 10000, that gives 330.
                Me.TextBox_avgq.Text = Format(((((CDbl((Me.all_q_value - Me.max_q_value) - Me.min_q_value) / CDbl((Me.calt_all_count - 3))) * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                Me.TextBox_avgs.Text = Format(((((CDbl((Me.all_s_value - Me.max_s_value) - Me.min_s_value) / CDbl((Me.calt_all_count - 3))) * 3) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text)) / 10000, "")
                ' The power-factor and frequency average boxes take PF_ALL and F from the closing
                ' frame itself, scaled the same way as their extremes. That closing frame never
                ' entered the sums, so these two boxes show the one frame the rest of the
                ' statistics skip.
                Me.TextBox_avgpf.Text = Format(Me.PF_ALL / 10000, "")
                ' Frequency is divided by 100 here, the same as its extremes. Example: a closing F
                ' of 4998 passes 49.98 to Format.
                Me.TextBox_avgf.Text = Format(Me.F / 100, "")
                ' The reset values act as starting points for the next window. Current and voltage
                ' maxima start at 0 and their minima at &H7FFF (32767), so the first sample above
                ' 0 and the first below 32767 replace them. If no sample in a window is above 0,
                ' the maximum stays 0, and that 0 is what the trimmed average subtracts.
                Me.max_ia_value = 0
                Me.min_ia_value = &H7FFF
                Me.avg_ia_value = 0
                Me.all_ia_value = 0
                Me.max_ib_value = 0
                Me.min_ib_value = &H7FFF
                Me.avg_ib_value = 0
                Me.all_ib_value = 0
                Me.max_ic_value = 0
                Me.min_ic_value = &H7FFF
                Me.avg_ic_value = 0
                Me.all_ic_value = 0
                Me.max_va_value = 0
                Me.min_va_value = &H7FFF
                Me.avg_va_value = 0
                Me.all_va_value = 0
                Me.max_vb_value = 0
                Me.min_vb_value = &H7FFF
                Me.avg_vb_value = 0
                Me.all_vb_value = 0
                Me.max_vc_value = 0
                Me.min_vc_value = &H7FFF
                Me.avg_vc_value = 0
                Me.all_vc_value = 0
                ' Per-phase active and reactive maxima start at -32767 rather than 0. This way a
                ' window whose readings are all negative still records its own largest value.
                Me.max_pa_value = -32767
                Me.min_pa_value = &H7FFF
                Me.avg_pa_value = 0
                Me.all_pa_value = 0
                Me.max_pb_value = -32767
                Me.min_pb_value = &H7FFF
                Me.avg_pb_value = 0
                Me.all_pb_value = 0
                Me.max_pc_value = -32767
                Me.min_pc_value = &H7FFF
                Me.avg_pc_value = 0
                Me.all_pc_value = 0
                Me.max_qa_value = -32767
                Me.min_qa_value = &H7FFF
                Me.avg_qa_value = 0
                Me.all_qa_value = 0
                Me.max_qb_value = -32767
                Me.min_qb_value = &H7FFF
                Me.avg_qb_value = 0
                Me.all_qb_value = 0
                Me.max_qc_value = -32767
                Me.min_qc_value = &H7FFF
                Me.avg_qc_value = 0
                Me.all_qc_value = 0
                ' The totals use a wider band than the per-phase values. The P_ALL and S_ALL
                ' minima start at &H4FFF6 (327670), ten times 32767, and the P_ALL and Q_ALL
                ' maxima start at -327670. The S_ALL and frequency maxima start at 0.
                Me.max_p_value = -327670
                Me.min_p_value = &H4FFF6
                Me.avg_p_value = 0
                Me.all_p_value = 0
                Me.max_q_value = -327670
                ' Unlike P_ALL and S_ALL, the Q_ALL minimum restarts at 32767, the per-phase
                ' value. A window whose Q_ALL samples all exceed 32767 keeps 32767 as its minimum,
                ' and the trimmed Q average subtracts that value.
                Me.min_q_value = &H7FFF
                Me.avg_q_value = 0
                Me.all_q_value = 0
                ' The S_ALL maximum restarts at 0 rather than -327670, so only a positive S_ALL
                ' sample can replace it. A window with no positive S_ALL keeps 0 as its maximum.
                Me.max_s_value = 0
                Me.min_s_value = &H4FFF6
                Me.avg_s_value = 0
                Me.all_s_value = 0
                ' Power-factor extremes start at -20000 and 20000, which show as -2.000 and 2.000
                ' after the /10000 scaling. Any raw value inside that band replaces them on the
                ' window's first frame.
                Me.max_pf_value = -20000
                Me.min_pf_value = 20000
                Me.avg_pf_value = 0
                Me.all_pf_value = 0
                ' The frequency maximum restarts at 0, so any positive F replaces it on the
                ' window's first accumulated frame.
                Me.max_f_value = 0
                ' The frequency minimum starts at &H7A120 (500000), which would show as 5000 after
                ' the /100 scaling.
                Me.min_f_value = &H7A120
                Me.avg_f_value = 0
                Me.all_f_value = 0
                Me.calt_count = 0
                Return
            End If
        ElseIf (Me.flay_receive_static = 1) Then
            ' State 1 appends the raw text with a CRLF and does nothing else: no counting, no
            ' logging, no scaling and no statistics.
            Me.TextBoxRecieve.Text = Me.TextBoxRecieve.Text & str & vbCrLf
        ElseIf (Me.flay_receive_static = 10) Then
            ' States 10 and 11 alternate. Each call flips the state before writing, so consecutive
            ' frames fill the two halves of the energy display in turn. This half writes S_FKWH,
            ' S_FKVARH and S_NKWH, and the next call writes S_NKVARH. Neither half touches the
            ' receive counter, the log or the statistics.
            Me.flay_receive_static = 11
            ' Energy values are raw × vrange × irange / 3600000 with one decimal, whatever the
            ' range. Example: raw 7200000 with vrange 100 and irange 5 gives 7200000 × 500 /
            ' 3600000 = 1000.0. The 1.0 factor makes the product a Double from its first step.
            Me.TextBox_FKWHA1.Text = Format(((1.0 * Me.S_FKWH(0)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            ' The energy boxes use the same index layout as the live readings: group digit k takes
            ' indices 3 × (k − 1) to 3 × (k − 1) + 2 in A, B, C order. Example: S_FKWH(4) goes to
            ' the B box of group 2.
            Me.TextBox_FKWHB1.Text = Format(((1.0 * Me.S_FKWH(1)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHC1.Text = Format(((1.0 * Me.S_FKWH(2)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHA2.Text = Format(((1.0 * Me.S_FKWH(3)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            ' Example with vrange 220 and irange 5: raw 360000 gives 360000 × 1100 / 3600000 =
            ' 110.0. Raw 1000 gives about 0.3056 and shows 0.3.
            Me.TextBox_FKWHB2.Text = Format(((1.0 * Me.S_FKWH(4)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHC2.Text = Format(((1.0 * Me.S_FKWH(5)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHA3.Text = Format(((1.0 * Me.S_FKWH(6)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHB3.Text = Format(((1.0 * Me.S_FKWH(7)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHC3.Text = Format(((1.0 * Me.S_FKWH(8)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHA4.Text = Format(((1.0 * Me.S_FKWH(9)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHB4.Text = Format(((1.0 * Me.S_FKWH(10)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FKWHC4.Text = Format(((1.0 * Me.S_FKWH(11)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            ' The FVARH boxes read S_FKVARH with the same divisor and scale as the FKWH boxes.
            ' Example: vrange 57.7, irange 1 and raw 3600000 show 57.7.
            Me.TextBox_FVARHA1.Text = Format(((1.0 * Me.S_FKVARH(0)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHB1.Text = Format(((1.0 * Me.S_FKVARH(1)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHC1.Text = Format(((1.0 * Me.S_FKVARH(2)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHA2.Text = Format(((1.0 * Me.S_FKVARH(3)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHB2.Text = Format(((1.0 * Me.S_FKVARH(4)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHC2.Text = Format(((1.0 * Me.S_FKVARH(5)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHA3.Text = Format(((1.0 * Me.S_FKVARH(6)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHB3.Text = Format(((1.0 * Me.S_FKVARH(7)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHC3.Text = Format(((1.0 * Me.S_FKVARH(8)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHA4.Text = Format(((1.0 * Me.S_FKVARH(9)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHB4.Text = Format(((1.0 * Me.S_FKVARH(10)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_FVARHC4.Text = Format(((1.0 * Me.S_FKVARH(11)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            ' The NKWH boxes read S_NKWH in the same half. Because all three arrays are written in
            ' one call, a frame in state 10 refreshes 36 boxes, while a frame in state 11
            ' refreshes 12.
            Me.TextBox_NKWHA1.Text = Format(((1.0 * Me.S_NKWH(0)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHB1.Text = Format(((1.0 * Me.S_NKWH(1)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHC1.Text = Format(((1.0 * Me.S_NKWH(2)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHA2.Text = Format(((1.0 * Me.S_NKWH(3)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHB2.Text = Format(((1.0 * Me.S_NKWH(4)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHC2.Text = Format(((1.0 * Me.S_NKWH(5)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHA3.Text = Format(((1.0 * Me.S_NKWH(6)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHB3.Text = Format(((1.0 * Me.S_NKWH(7)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHC3.Text = Format(((1.0 * Me.S_NKWH(8)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHA4.Text = Format(((1.0 * Me.S_NKWH(9)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHB4.Text = Format(((1.0 * Me.S_NKWH(10)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NKWHC4.Text = Format(((1.0 * Me.S_NKWH(11)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
        ElseIf (Me.flay_receive_static = 11) Then
            ' Setting the state back to 10 makes the next frame redraw the first half. From 10 or
            ' 11 this method never returns to state 0 or 1 by itself.
            Me.flay_receive_static = 10
            ' This half reads only S_NKVARH. Negative raw energy keeps its sign. Example: vrange
            ' 100 and irange 5 with raw -720000 give -720000 × 500 / 3600000 and show -100.0.
            Me.TextBox_NVARHA1.Text = Format(((1.0 * Me.S_NKVARH(0)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHB1.Text = Format(((1.0 * Me.S_NKVARH(1)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHC1.Text = Format(((1.0 * Me.S_NKVARH(2)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHA2.Text = Format(((1.0 * Me.S_NKVARH(3)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHB2.Text = Format(((1.0 * Me.S_NKVARH(4)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHC2.Text = Format(((1.0 * Me.S_NKVARH(5)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            ' Each energy array is read at indices 0 to 11, so each must hold at least twelve
            ' elements. The state has already changed before the first box is written, so an
            ' out-of-range index would leave the state flipped even though the boxes were only
            ' partly updated.
            Me.TextBox_NVARHA3.Text = Format(((1.0 * Me.S_NKVARH(6)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHB3.Text = Format(((1.0 * Me.S_NKVARH(7)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHC3.Text = Format(((1.0 * Me.S_NKVARH(8)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHA4.Text = Format(((1.0 * Me.S_NKVARH(9)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHB4.Text = Format(((1.0 * Me.S_NKVARH(10)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
            Me.TextBox_NVARHC4.Text = Format(((1.0 * Me.S_NKVARH(11)) * Val(Me.TextBox_vrange.Text)) * Val(Me.TextBox_irange.Text) / 3600000, "0.0")
        End If
    End Sub
End Class
