Partial Public Class AG4C_harmonic_V3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates the form from values already decoded into the shared fields. str itself is only
    ''' shown or logged. flay_receive_static selects the view: 0 shows live electrical readings plus
    ''' statistics, 1 appends the raw text, 2 shows harmonics and 3 shows fundamental readings. Any
    ''' other value leaves the form unchanged.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)

        ' Only view 0 does all of the following, in order: show the raw string, count and log the
        ' frame, scale the live readings, colour the fault labels and feed the statistics window.
        ' Views 1 to 3 skip the counter, the log and the statistics entirely.
        If (flay_receive_static = 0) Then       '电参数
            ' The box is overwritten with this frame's string, so view 0 shows only the latest raw
            ' frame, whereas view 1 below keeps appending.
            TextBoxRecieve.Text = str
 
            ' Only view 0 raises this counter. Frames for views 1 to 3 are not counted.
            receive_data_count = receive_data_count + 1
            ' receive_data_count has just been raised, so the next Timer1_Tick computes sends
            ' minus receives with this frame already counted.
            TextBox_receive_count.Text = CStr(receive_data_count)
            ' The log is written only when the tab at index 4 is selected and flay_receive_arer
            ' equals 55. Each line holds the counter, the local time and the raw string.
            If (TabControl1.SelectedIndex = 4 And flay_receive_arer = 55) Then
                ' The whole log text is read and written back each time, so the new line lands at
                ' the end. Hour, minute and second come from three separate Now calls and are not
                ' zero-padded, so 14:05:09 appears as 14:5:9. Lines end with vbCrLf.
                RichTextBox_receive.Text = CStr(RichTextBox_receive.Text) + "接收:第" + CStr(receive_data_count) + " 次  " + CStr(Now().Hour) + ":" + CStr(Now.Minute) + ":" + CStr(Now.Second) + " " + str + vbCrLf

            End If
            ' Voltage full scale is a raw value of 10000, which equals the entered range, so shown
            ' = raw * range / 10000. For example, raw 5000 with range 220 shows 110.00. Decimal
            ' places drop as the range grows, keeping about five significant digits. Val returns 0
            ' for text that is not a number. That falls into the first branch and shows every
            ' phase as 0.0000.
            If (Val(TextBox_vrange.Text) < 10) Then
                ' A range below 10 gives four decimals. With range 5 and raw 10000 the box shows
                ' 5.0000, and raw 2500 shows 1.2500. Val is called again for every box, so
                ' whatever TextBox_vrange holds when the frame arrives applies to all three
                ' phases.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf (Val(TextBox_vrange.Text) < 100) Then
                ' A range from 10 up to, but not including, 100 gives three decimals. With range
                ' 57.7 and raw 10000 the box shows 57.700.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.000")
            ElseIf (Val(TextBox_vrange.Text) < 1000) Then
                ' A range from 100 up to, but not including, 1000 gives two decimals. With range
                ' 380 and raw 6000 the box shows 6000 * 380 / 10000 = 228.00.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.00")
            ElseIf (Val(TextBox_vrange.Text) < 10000) Then
                ' A range from 1000 up to, but not including, 10000 gives one decimal. With range
                ' 1000 and raw 3333 the box shows 333.3.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' A range of 10000 or more shows whole numbers. With range 10000 and raw 12345 the
                ' box shows 12345.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0")
            End If
            ' Current follows the same full-scale rule and precision steps as voltage, using
            ' TextBox_irange.
            If (Val(TextBox_irange.Text) < 10) Then
                ' The current thresholds test TextBox_irange alone, so the voltage range has no
                ' effect on current precision. With irange 5 and raw 2000 the box shows 2000 * 5 /
                ' 10000 = 1.0000.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf (Val(TextBox_irange.Text) < 100) Then
                ' With irange 20 and raw 7500 the box shows 15.000.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf (Val(TextBox_irange.Text) < 1000) Then
                ' With irange 100 and raw 4321 the box shows 43.21.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf (Val(TextBox_irange.Text) < 10000) Then
                ' With irange 1500 and raw 10000 the box shows 1500.0.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                ' With irange 20000 and raw 5000 the box shows 10000.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0")
            End If
            If (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 10) Then

            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 100) Then

            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 1000) Then

            Else

            End If
            ' Raw frequency is in hundredths, so 5000 shows as 50.00.
            TextBox_F.Text = Format(F / 100, "0.00")
            ' Power full scale is a raw value of 1000, which equals voltage range times current
            ' range, so shown = raw * vrange * irange / 1000. For example, raw 500 with 220 and 5
            ' shows 550. The decimal places step on the product vrange * irange: below 3 gives
            ' four, below 30 gives three, below 300 gives two, and anything larger gives none.
            If (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3) Then
                ' A product below 3, for example ranges 1 and 2, gives four decimals. Raw 1000
                ' then shows 1000 * 1 * 2 / 1000 = 2.0000. P, Q and S share this scale, so all
                ' nine boxes in one branch carry the same number of decimals.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                ' Reactive power keeps its sign through Format, so raw -250 with ranges 1 and 2
                ' shows -0.5000.
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30) Then
                ' A product from 3 up to, but not including, 30 gives three decimals. With ranges
                ' 10 and 1, raw 500 shows 5.000.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300) Then
                ' A product from 30 up to, but not including, 300 gives two decimals. With ranges
                ' 100 and 1, raw 250 shows 25.00.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000) Then
                ' A product from 300 up to, but not including, 3000 rounds to whole numbers. With
                ' ranges 380 and 5, the product is 1900, and raw 1000 shows 1900.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
            Else
                ' Products of 3000 and above use the same whole-number format as the band before.
                ' With ranges 10000 and 5, raw 1000 shows 50000.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")

            End If
            ' PT100 raw values are tenths of a degree, so 253 shows as 25.3℃. The background turns
            ' red while the matching error flag is non-zero and returns to wheat once the flag is
            ' zero.
            TextBox_pt100_1.Text = Format(pt100_value(0) / 10, "0.0") + "℃"
            ' The flag is read from the shared field on every view-0 frame, so the colour always
            ' follows the most recently decoded value.
            If (flay_err_pt100_1 <> 0) Then
                TextBox_pt100_1.BackColor = Color.Red
            Else
                TextBox_pt100_1.BackColor = Color.Wheat
            End If
            ' The second probe uses the same tenths scale as the first. A negative raw value keeps
            ' its sign, so -52 shows as -5.2℃.
            TextBox_pt100_2.Text = Format(pt100_value(1) / 10, "0.0") + "℃"
            If (flay_err_pt100_2 <> 0) Then
                TextBox_pt100_2.BackColor = Color.Red
            Else
                TextBox_pt100_2.BackColor = Color.Wheat
            End If
            ' The raw value is in hundredths, so 2200 shows as 22.00.
            TextBox_V_ALARM.Text = Format(V_ALARM / 100, "0.00")
            ' Power factor raw values are thousandths, so 985 shows as 0.985.
            TextBox_PFA.Text = Format(PF_array(0) / 1000, "0.000")
            ' Negative power factor raw values keep their sign, so -500 shows as -0.500. When
            ' RadioButton_PFB is checked, Button_hand_cal_Click also sends PF_array(1) Mod 256 as
            ' its last data byte. For example, 985 gives 217.
            TextBox_PFB.Text = Format(PF_array(1) / 1000, "0.000")
            TextBox_PFC.Text = Format(PF_array(2) / 1000, "0.000")
            ' Energy counters are shown in thousandths, so 12345 shows as 12.345. Each phase has
            ' two counters, both shown the same way.
            TextBox_UAFKWH.Text = Format(1.0 * UAFKWH / 1000, "0.000")
            ' Each counter is scaled independently of the others. Raw 0 shows 0.000 and raw
            ' 1000000 shows 1000.000.
            TextBox_UBFKWH.Text = Format(1.0 * UBFKWH / 1000, "0.000")
            TextBox_UCFKWH.Text = Format(1.0 * UCFKWH / 1000, "0.000")
            TextBox_UANKWH.Text = Format(1.0 * UANKWH / 1000, "0.000")
            TextBox_UBNKWH.Text = Format(1.0 * UBNKWH / 1000, "0.000")
            TextBox_UCNKWH.Text = Format(1.0 * UCNKWH / 1000, "0.000")

            ' Every fault label is set on every view-0 frame, in both directions. A flag that
            ' clears turns its label back to black without any separate reset.
            If (flay_err_init_addr_fram <> 0) Then
                ' Any non-zero value counts as a fault, not only 1.
                Label_err_init_addr_fram.ForeColor = Color.Red
            Else
                Label_err_init_addr_fram.ForeColor = Color.Black
            End If
            If (flay_err_init_addr_flash <> 0) Then
                ' The flash initialisation flag drives the label named Label_err_init_addr_fALSH.
                ' The spelling differs from the flag's name, so keep the pair together when
                ' renaming.
                Label_err_init_addr_fALSH.ForeColor = Color.Red
            Else
                Label_err_init_addr_fALSH.ForeColor = Color.Black
            End If

            If (flay_err_check_fram <> 0) Then
                ' Both FRAM flags, the one for initialisation and the one for the check, colour
                ' their own labels independently of each other.
                Label_err_check_fram.ForeColor = Color.Red
            Else
                Label_err_check_fram.ForeColor = Color.Black
            End If
            If (flay_err_check_flash <> 0) Then
                ' The flash check flag drives Label1_err_check_fALSH, which has a different prefix
                ' from the other fault labels.
                Label1_err_check_fALSH.ForeColor = Color.Red
            Else
                Label1_err_check_fALSH.ForeColor = Color.Black
            End If
            ' The two chip flags drive separate labels, so one chip's fault does not colour the
            ' other's label.
            If (flay_err_rn7302_1 <> 0) Then
                Label_RN7302_1.ForeColor = Color.Red
            Else
                Label_RN7302_1.ForeColor = Color.Black
            End If
            If (flay_err_rn7302_2 <> 0) Then
                Label_RN7302_2.ForeColor = Color.Red
            Else
                Label_RN7302_2.ForeColor = Color.Black
            End If
            ' Statistics window. calt_count is raised before the test, so after a reset samples
            ' are summed for counts 1 to calt_all_count - 1, which is calt_all_count - 1 samples.
            ' The frame that reaches calt_all_count is not added to the sums. It only publishes
            ' the averages and starts a new window.
            calt_count = calt_count + 1
            ' The test is strict, so equality sends control to the publishing branch. When
            ' CheckBox_en_calt_count_CheckedChanged changes calt_all_count, it also zeroes
            ' calt_count, so a lowered limit restarts the window instead of leaving calt_count
            ' above it.
            If (calt_count < calt_all_count) Then
                ' Raw, unscaled values are summed into Long totals. Range scaling happens only
                ' when the averages are published, so a range change during a window rescales the
                ' whole average, not just the later samples.
                all_ia_value = all_ia_value + I_array(0)
                all_ib_value = all_ib_value + I_array(1)
                all_ic_value = all_ic_value + I_array(2)

                all_va_value = all_va_value + V_array(0)
                all_vb_value = all_vb_value + V_array(1)
                all_vc_value = all_vc_value + V_array(2)

                all_pa_value = all_pa_value + P_array(0)
                all_pb_value = all_pb_value + P_array(1)
                all_pc_value = all_pc_value + P_array(2)

                all_qa_value = all_qa_value + Q_array(0)
                all_qb_value = all_qb_value + Q_array(1)
                all_qc_value = all_qc_value + Q_array(2)

                ' The three-phase totals are summed exactly as received. The factor 3 is applied
                ' only when their boxes are written.
                all_p_value = all_p_value + P_ALL
                all_q_value = all_q_value + Q_ALL
                all_s_value = all_s_value + S_ALL

                all_pf_value = all_pf_value + PF_ALL
                all_f_value = all_f_value + F
                ' An extreme's text box changes only when a new extreme arrives. It uses the same
                ' scaling as the live reading, so the two can be compared directly. The boxes are
                ' not cleared at the window reset. They keep the previous window's figures until
                ' new extremes overwrite them.
                If (I_array(0) > max_ia_value) Then
                    ' Max and min are tested with two separate Ifs, not ElseIf, so the first
                    ' sample after a reset replaces both sentinels. Raw 4000 moves max from 0 to
                    ' 4000 and min from 32767 to 4000 in the same frame.
                    max_ia_value = I_array(0)
                    ' The box is scaled with the range that applies when the extreme arrives. If
                    ' the range text changes later in the window, this box keeps the old scaling
                    ' until a new extreme replaces it. The empty format string drops the fixed
                    ' decimals used by the live boxes.
                    TextBox_maxia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (I_array(0) < min_ia_value) Then
                    ' The comparison is strict, so a reading equal to the current minimum leaves
                    ' both the stored value and the box untouched.
                    min_ia_value = I_array(0)
                    TextBox_minia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (I_array(1) > max_ib_value) Then
                    max_ib_value = I_array(1)
                    TextBox_maxib.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (I_array(1) < min_ib_value) Then
                    min_ib_value = I_array(1)
                    TextBox_minib.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (I_array(2) > max_ic_value) Then
                    max_ic_value = I_array(2)
                    TextBox_maxic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If (I_array(2) < min_ic_value) Then
                    min_ic_value = I_array(2)
                    TextBox_minic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If (V_array(0) > max_va_value) Then
                    max_va_value = V_array(0)
                    ' Voltage extremes use the live voltage scaling. With range 220, raw 10000
                    ' shows 220.
                    TextBox_maxva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(0) < min_va_value) Then
                    min_va_value = V_array(0)
                    TextBox_minva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                If (V_array(1) > max_vb_value) Then
                    max_vb_value = V_array(1)
                    TextBox_maxvb.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(1) < min_vb_value) Then
                    min_vb_value = V_array(1)
                    TextBox_minvb.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                If (V_array(2) > max_vc_value) Then
                    max_vc_value = V_array(2)
                    TextBox_maxvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If (V_array(2) < min_vc_value) Then
                    min_vc_value = V_array(2)
                    TextBox_minvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                ' Power extremes compare the signed raw value. The most negative reading counts as
                ' the minimum, not the smallest magnitude.
                If (P_array(0) > max_pa_value) Then
                    ' Per-phase power extremes use the live power scaling. Raw 800 with ranges 220
                    ' and 5 shows 800 * 1100 / 1000 = 880.
                    max_pa_value = P_array(0)
                    TextBox_maxpa.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                ' The maximum starts at -32767, so a first negative sample such as raw -300 beats
                ' both sentinels and becomes the maximum and the minimum at once.
                If (P_array(0) < min_pa_value) Then
                    min_pa_value = P_array(0)
                    TextBox_minpa.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (P_array(1) > max_pb_value) Then
                    max_pb_value = P_array(1)
                    TextBox_maxpb.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (P_array(1) < min_pb_value) Then
                    min_pb_value = P_array(1)
                    TextBox_minpb.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (P_array(2) > max_pc_value) Then
                    max_pc_value = P_array(2)
                    TextBox_maxpc.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (P_array(2) < min_pc_value) Then
                    min_pc_value = P_array(2)
                    TextBox_minpc.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                ' Reactive extremes follow the same signed comparison and scaling as active power.
                If (Q_array(0) > max_qa_value) Then
                    max_qa_value = Q_array(0)
                    TextBox_maxqa.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_array(0) < min_qa_value) Then
                    min_qa_value = Q_array(0)
                    TextBox_minqa.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_array(1) > max_qb_value) Then
                    max_qb_value = Q_array(1)
                    TextBox_maxqb.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_array(1) < min_qb_value) Then
                    min_qb_value = Q_array(1)
                    TextBox_minqb.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_array(2) > max_qc_value) Then
                    max_qc_value = Q_array(2)
                    TextBox_maxqc.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_array(2) < min_qc_value) Then
                    min_qc_value = Q_array(2)
                    TextBox_minqc.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                ' P_ALL, Q_ALL and S_ALL carry a factor 3 that the per-phase values do not. With
                ' P_ALL = 500 and ranges 220 and 5, the box shows 500 * 3 * 220 * 5 / 1000 = 1650.
                If (P_ALL > max_p_value) Then
                    ' The stored extreme stays the raw total. Only the text carries the factor 3
                    ' and the ranges, so the later trimmed mean subtracts raw values from a raw
                    ' sum.
                    max_p_value = P_ALL
                    TextBox_maxp.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (P_ALL < min_p_value) Then
                    min_p_value = P_ALL
                    TextBox_minp.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_ALL > max_q_value) Then
                    max_q_value = Q_ALL
                    TextBox_maxq.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (Q_ALL < min_q_value) Then
                    min_q_value = Q_ALL
                    TextBox_minq.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                ' The apparent power maximum starts at 0, so it changes only when S_ALL is
                ' positive. A window in which S_ALL stays at 0 leaves the maximum box showing its
                ' previous text.
                If (S_ALL > max_s_value) Then
                    max_s_value = S_ALL
                    TextBox_maxs.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If
                If (S_ALL < min_s_value) Then
                    min_s_value = S_ALL
                    TextBox_mins.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                End If

                If (PF_ALL > max_pf_value) Then
                    max_pf_value = PF_ALL
                    ' The extremes are compared as raw signed values, so -9000 ranks below 5000.
                    ' The box divides by 10000, so raw 9850 shows as 0.985.
                    TextBox_maxpf.Text = Format(PF_ALL / 10000, "")
                End If
                If (PF_ALL < min_pf_value) Then
                    min_pf_value = PF_ALL
                    TextBox_minpf.Text = Format(PF_ALL / 10000, "")
                End If

                If (F > max_f_value) Then
                    ' The maximum starts at 0, so a first reading of raw 4998 sets this box to
                    ' 49.98.
                    max_f_value = F
                    ' Frequency extremes use the same hundredths scale as the live reading.
                    TextBox_maxf.Text = Format(F / 100, "")
                End If
                If (F < min_f_value) Then
                    ' The minimum starts at 500000, so the same first reading of raw 4998 also
                    ' sets this box to 49.98.
                    min_f_value = F
                    TextBox_minf.Text = Format(F / 100, "")
                End If
            Else
                ' The window is complete. The counter goes back to zero so the next frame starts a
                ' new window at count 1.
                calt_count = 0

                ' Trimmed mean. The window's largest and smallest raw samples are taken out of the
                ' sum, leaving calt_all_count - 3 samples, so that is the divisor. With
                ' calt_all_count = 10, nine samples are summed, two are removed and the rest is
                ' divided by 7. calt_all_count must stay above 3, or the divisor is zero or
                ' negative. Range scaling is applied after the division, to the raw mean.
                TextBox_avgia.Text = Format((all_ia_value - max_ia_value - min_ia_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000, "")
                ' With calt_all_count = 10, suppose seven samples are raw 2000, one is 2600 and
                ' one is 1400. The sum is 18000. Removing 2600 and 1400 leaves 14000, and 14000 /
                ' 7 = 2000. With irange 5, that gives 2000 * 5 / 10000 = 1.
                TextBox_avgib.Text = Format((all_ib_value - max_ib_value - min_ib_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgic.Text = Format((all_ic_value - max_ic_value - min_ic_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000, "")

                ' The voltage averages use TextBox_vrange in place of TextBox_irange. A raw mean
                ' of 5000 with range 220 shows 110.
                TextBox_avgva.Text = Format((all_va_value - max_va_value - min_va_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvb.Text = Format((all_vb_value - max_vb_value - min_vb_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvc.Text = Format((all_vc_value - max_vc_value - min_vc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000, "")

                ' The per-phase power averages use both ranges. A raw mean of 500 with ranges 220
                ' and 5 shows 500 * 1100 / 1000 = 550.
                TextBox_avgpa.Text = Format((all_pa_value - max_pa_value - min_pa_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                TextBox_avgpb.Text = Format((all_pb_value - max_pb_value - min_pb_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                TextBox_avgpc.Text = Format((all_pc_value - max_pc_value - min_pc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                ' Signs are kept throughout, so a window of mostly negative reactive samples
                ' yields a negative average.
                TextBox_avgqa.Text = Format((all_qa_value - max_qa_value - min_qa_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                TextBox_avgqb.Text = Format((all_qb_value - max_qb_value - min_qb_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                TextBox_avgqc.Text = Format((all_qc_value - max_qc_value - min_qc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")

                ' The totals' averages keep the same factor 3 as their extremes, so all three
                ' boxes stay on one scale.
                TextBox_avgp.Text = Format((all_p_value - max_p_value - min_p_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                ' Q and S totals follow the same trimmed-mean formula as P, including the factor
                ' 3.
                TextBox_avgq.Text = Format((all_q_value - max_q_value - min_q_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                TextBox_avgs.Text = Format((all_s_value - max_s_value - min_s_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "")
                ' The power factor and frequency averages are not taken from the window sums. Each
                ' shows the reading of the frame that closed the window. Here PF_ALL is divided by
                ' 1000, so raw 985 shows 0.985.
                TextBox_avgpf.Text = Format(PF_ALL / 1000, "")
                ' A raw 5002 in the closing frame shows as 50.02.
                TextBox_avgf.Text = Format(F / 100, "")

                ' Sentinels for the next window. Maxima start at or below any value they must
                ' track and minima start above it, so the first sample replaces both. Voltage and
                ' current maxima start at 0, which assumes these raw readings are never negative.
                ' Active and reactive powers are signed, so their maxima start at -&H7FFF instead.
                max_ia_value = 0
                ' The current and voltage sentinels match those set by
                ' CheckBox_en_calt_count_CheckedChanged and Button2_Click_1, so a window closed
                ' here starts the same way as a manual reset.
                min_ia_value = &H7FFF
                avg_ia_value = 0

                ' Zeroing the sums keeps windows separate. Otherwise each sum would keep growing
                ' across windows while the divisor stayed calt_all_count - 3.
                all_ia_value = 0
                max_ib_value = 0
                min_ib_value = &H7FFF
                avg_ib_value = 0

                all_ib_value = 0
                max_ic_value = 0
                min_ic_value = &H7FFF
                avg_ic_value = 0

                all_ic_value = 0
                max_va_value = 0
                min_va_value = &H7FFF
                avg_va_value = 0

                all_va_value = 0
                max_vb_value = 0
                min_vb_value = &H7FFF
                avg_vb_value = 0

                all_vb_value = 0
                max_vc_value = 0
                min_vc_value = &H7FFF
                avg_vc_value = 0

                all_vc_value = 0
                ' -&H7FFF is -32767, the same value the reset handlers assign with CInt(-32767).
                max_pa_value = -&H7FFF
                min_pa_value = &H7FFF
                avg_pa_value = 0

                all_pa_value = 0
                max_pb_value = -&H7FFF
                min_pb_value = &H7FFF
                avg_pb_value = 0

                all_pb_value = 0
                max_pc_value = -&H7FFF
                min_pc_value = &H7FFF
                avg_pc_value = 0

                all_pc_value = 0
                max_qa_value = -&H7FFF
                min_qa_value = &H7FFF
                avg_qa_value = 0

                all_qa_value = 0
                max_qb_value = -&H7FFF
                min_qb_value = &H7FFF
                avg_qb_value = 0

                all_qb_value = 0
                max_qc_value = -&H7FFF
                min_qc_value = &H7FFF
                avg_qc_value = 0

                all_qc_value = 0
                ' The three-phase totals use a bound of 327670, ten times the per-phase bound of
                ' &H7FFF (32767).
                max_p_value = -327670
                ' These bounds match the values used for the totals by both reset handlers.
                min_p_value = 327670
                avg_p_value = 0

                all_p_value = 0
                max_q_value = -327670
                min_q_value = &H7FFF
                avg_q_value = 0

                all_q_value = 0
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0

                all_s_value = 0
                ' Power factor sentinels are plus and minus 20000. The frequency minimum starts at
                ' 500000, so a raw 5000 (shown as 50.00) replaces it on the first sample.
                max_pf_value = -20000
                ' These are the same plus and minus 20000 that Button2_Click_1 uses.
                min_pf_value = 20000
                avg_pf_value = 0

                all_pf_value = 0
                max_f_value = 0

                ' The maximum restarts at 0 and the minimum at 500000, so the first frequency
                ' sample of the next window replaces both.
                min_f_value = 500000
                avg_f_value = 0

                all_f_value = 0
                calt_count = 0
            End If
          
        ElseIf (flay_receive_static = 1) Then

            ' Each raw frame is appended on its own line after the earlier ones.
            TextBoxRecieve.Text = TextBoxRecieve.Text + str + vbCrLf
        ElseIf (flay_receive_static = 2) Then

            ' Harmonic raw values are hundredths, so 325 shows as 3.25. From TextBox_har2 onward,
            ' the array index is one less than the number in the box name.
            TextBox_haraii.Text = Format(har_value_array(0) / 100, "0.00")
            ' Index 0 feeds TextBox_haraii rather than a numbered box. For example,
            ' har_value_array(1) = 150 shows 1.50 in TextBox_har2.
            TextBox_har2.Text = Format(har_value_array(1) / 100, "0.00")
            TextBox_har3.Text = Format(har_value_array(2) / 100, "0.00")
            TextBox_har4.Text = Format(har_value_array(3) / 100, "0.00")
            TextBox_har5.Text = Format(har_value_array(4) / 100, "0.00")
            TextBox_har6.Text = Format(har_value_array(5) / 100, "0.00")
            TextBox_har7.Text = Format(har_value_array(6) / 100, "0.00")
            TextBox_har8.Text = Format(har_value_array(7) / 100, "0.00")
            TextBox_har9.Text = Format(har_value_array(8) / 100, "0.00")
            ' har_value_array(9) = 1234 shows 12.34 in TextBox_har10.
            TextBox_har10.Text = Format(har_value_array(9) / 100, "0.00")
            TextBox_har11.Text = Format(har_value_array(10) / 100, "0.00")
            TextBox_har12.Text = Format(har_value_array(11) / 100, "0.00")
            TextBox_har13.Text = Format(har_value_array(12) / 100, "0.00")
            TextBox_har14.Text = Format(har_value_array(13) / 100, "0.00")
            TextBox_har15.Text = Format(har_value_array(14) / 100, "0.00")
            TextBox_har16.Text = Format(har_value_array(15) / 100, "0.00")
            TextBox_har17.Text = Format(har_value_array(16) / 100, "0.00")
            TextBox_har18.Text = Format(har_value_array(17) / 100, "0.00")
            TextBox_har19.Text = Format(har_value_array(18) / 100, "0.00")
            TextBox_har20.Text = Format(har_value_array(19) / 100, "0.00")

            ' The last two boxes filled here take indices 20 and 21. A raw 0 shows 0.00.
            TextBox_har21.Text = Format(har_value_array(20) / 100, "0.00")
            TextBox_har22.Text = Format(har_value_array(21) / 100, "0.00")

        ElseIf (flay_receive_static = 3) Then        '基波

            ' The fundamental view reads indices 3 to 5 of the same V, I, P, Q, S and PF arrays
            ' that view 0 reads at indices 0 to 2. It uses the same scaling and precision steps,
            ' and it does not feed the statistics window.
            If (Val(TextBox_vrange.Text) < 10) Then
                ' With vrange 5 and V_array(3) = 8000, the box shows 8000 * 5 / 10000 = 4.0000.
                ' Val is again called for every box.
                TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf (Val(TextBox_vrange.Text) < 100) Then
                ' With vrange 50 and raw 10000, the box shows 50.000.
                TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.000")
            ElseIf (Val(TextBox_vrange.Text) < 1000) Then
                ' With vrange 220 and raw 5000, the box shows 110.00.
                TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.00")
            ElseIf (Val(TextBox_vrange.Text) < 10000) Then
                ' With vrange 1000 and raw 2500, the box shows 250.0.
                TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' With vrange 10000 and raw 9999, the box shows 9999.
                TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000, "0")
            End If
            If (Val(TextBox_irange.Text) < 10) Then
                ' The current thresholds again test TextBox_irange alone. With irange 5 and
                ' I_array(3) = 4000, the box shows 2.0000.
                TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf (Val(TextBox_irange.Text) < 100) Then
                ' With irange 25 and raw 10000, the box shows 25.000.
                TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf (Val(TextBox_irange.Text) < 1000) Then
                ' With irange 200 and raw 500, the box shows 10.00.
                TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf (Val(TextBox_irange.Text) < 10000) Then
                ' With irange 1000 and raw 123, the box shows 12.3.
                TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                ' With irange 10000 and raw 10000, the box shows 10000.
                TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000, "0")

            End If
            If (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 10) Then

            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 100) Then

            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 1000) Then

            Else

            End If
            ' F2 uses the same hundredths scale as F, so 5000 shows as 50.00.
            TextBox_F2.Text = Format(F2 / 100, "0.00")
            ' Uses the same product thresholds as view 0. For a given pair of ranges, both views
            ' show power with the same number of decimals.
            If (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3) Then
                ' A product below 3 gives four decimals. With ranges 1 and 2 and P_array(3) =
                ' 1000, the box shows 2.0000.
                TextBox_PA2.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_PB2.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_PC2.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_QA2.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_QB2.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_QC2.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_SA2.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_SB2.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
                TextBox_SC2.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.0000")
            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30) Then
                ' A product from 3 up to, but not including, 30 gives three decimals. With ranges
                ' 10 and 1, raw 500 shows 5.000.
                TextBox_PA2.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_PB2.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_PC2.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_QA2.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_QB2.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_QC2.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_SA2.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_SB2.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
                TextBox_SC2.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.000")
            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300) Then
                ' A product from 30 up to, but not including, 300 gives two decimals. With ranges
                ' 100 and 1, raw 250 shows 25.00.
                TextBox_PA2.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_PB2.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_PC2.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_QA2.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_QB2.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_QC2.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_SA2.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_SB2.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
                TextBox_SC2.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0.00")
            ElseIf (Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000) Then
                ' A product from 300 up to, but not including, 3000 rounds to whole numbers. With
                ' ranges 380 and 5, raw 1000 shows 1900.
                TextBox_PA2.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PB2.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PC2.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QA2.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QB2.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QC2.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SA2.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SB2.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SC2.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
            Else
                ' Products of 3000 and above also show whole numbers. With ranges 10000 and 5, raw
                ' 1000 shows 50000.
                TextBox_PA2.Text = Format(P_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PB2.Text = Format(P_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_PC2.Text = Format(P_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QA2.Text = Format(Q_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QB2.Text = Format(Q_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_QC2.Text = Format(Q_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SA2.Text = Format(S_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SB2.Text = Format(S_array(4) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")
                TextBox_SC2.Text = Format(S_array(5) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000, "0")

            End If

            ' Same thousandths scale as the view-0 power factors.
            TextBox_PFA2.Text = Format(PF_array(3) / 1000, "0.000")
            ' When RadioButton_PFB2 is checked, Button_hand_cal_Click reads PF_array(4) and sends
            ' it Mod 256. For example, 985 gives 217.
            TextBox_PFB2.Text = Format(PF_array(4) / 1000, "0.000")
            TextBox_PFC2.Text = Format(PF_array(5) / 1000, "0.000")

            ' Same thousandths scale as the view-0 energy counters.
            TextBox_UA2FKWH.Text = Format(1.0 * UA2FKWH / 1000, "0.000")
            ' Each energy counter is scaled independently of the others. Raw 500 shows 0.500.
            TextBox_UB2FKWH.Text = Format(1.0 * UB2FKWH / 1000, "0.000")
            TextBox_UC2FKWH.Text = Format(1.0 * UC2FKWH / 1000, "0.000")
            ' The second set of counters in this view uses the same scale, so raw 12345 shows
            ' 12.345.
            TextBox_UA2NKWH.Text = Format(1.0 * UA2NKWH / 1000, "0.000")
            TextBox_UB2NKWH.Text = Format(1.0 * UB2NKWH / 1000, "0.000")
            TextBox_UC2NKWH.Text = Format(1.0 * UC2NKWH / 1000, "0.000")

            ' Raw value in hundredths, so 2400 shows as 24.00.
            TextBox_u4.Text = Format(1.0 * v24_value / 100, "0.00")

        End If

    End Sub

End Class
