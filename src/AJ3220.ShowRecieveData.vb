' Turns one received reply string into the form's display. It shows the raw text, counts each
' reply and optionally logs it, then rescales the raw readings held in the form's shared fields
' (V_array, I_array, P_array, Q_array, S_array, P_ALL, Q_ALL, S_ALL, PF_ALL, F and the energy
' counters) by the ranges typed into TextBox_vrange and TextBox_irange, treating each reading as a
' fraction of 10000 of its range. The same call feeds a counting window kept in calt_count:
' samples are summed and their extremes tracked until calt_all_count is reached, then a trimmed
' average is shown and every accumulator is reset. The method only reads the raw fields, so
' whatever they hold at the moment of the call is what gets shown and accumulated. A non-zero
' flay_receive_static skips all of this and only appends the text.
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO

Partial Public Class AJ3220
    Inherits System.Windows.Forms.Form

    '显示接收到的数据
    Private Sub ShowRecieveData(ByVal str As String)
        ' Only a zero flag takes the full path of display, counting, scaling and averaging; any
        ' other value takes the Else branch at the end, which just appends the text, so resent
        ' replies are neither counted nor added to the averaging window.
        If (flay_receive_static = 0) Then  '如果不是重新发送接收则显示
            ' Replaces the box contents rather than appending, so on this path only the latest
            ' reply is visible; the Else branch is the one that accumulates text.
            TextBoxRecieve.Text = str
            ' The counter goes up once per displayed reply and is never reset here, so it numbers
            ' the log lines below as well as the count box.
            receive_data_count = receive_data_count + 1
            TextBox_receive_count.Text = receive_data_count
            ' The log line is written only while the third tab (index 2) is selected and
            ' flay_receive_arer holds 55; with any other tab or value the reply is counted but not
            ' logged.
            If ((Me.TabControl1.SelectedIndex = 2) And (flay_receive_arer = 55)) Then
                ' Appends one line such as "接收:第7 次  9:5:3 <reply>"; the hour, minute and second
                ' come from separate reads of Now and are not zero-padded, and the whole
                ' RichTextBox text is rebuilt on every reply, so the log grows for as long as the
                ' tab stays open.
                Me.RichTextBox_receive.Text = Me.RichTextBox_receive.Text + "接收:第" + CStr(receive_data_count) + " 次  " + CStr((Now.Hour)) + ":" + CStr((Now.Minute) & ":" + CStr((Now.Second))) & " " + str + vbNewLine

            End If

            ' Voltage uses raw * range / 10000, so a raw 10000 equals the full range; the decimals
            ' shown drop as the range grows (below 10: four, below 100: three, below 1000: two,
            ' below 10000: one, otherwise none). For example, range 220 with raw 5000 gives
            ' 5000*220/10000 = 110, shown as "110.00". Val returns 0 for empty or non-numeric
            ' text, which lands in the first branch and shows 0.0000.
            If Val(TextBox_vrange.Text) < 10 Then
                ' The three phases share one range and one format within each branch, so A, B and
                ' C always show the same number of decimals.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0000")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.000")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.00")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0.0")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0.0")
            Else
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "0")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "0")

            End If

            ' Current follows the same rule as voltage but uses TextBox_irange. For example, range
            ' 5 with raw 8000 gives 8000*5/10000 = 4, shown as "4.0000" because 5 is below 10.
            If Val(TextBox_irange.Text) < 10 Then
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_irange.Text) < 100 Then
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_irange.Text) < 1000 Then
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_irange.Text) < 10000 Then
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "0")

            End If

            ' Totals are scaled by 3 * vrange * irange / 10000, and the branch is picked from 3 *
            ' vrange * irange (below 10: three decimals, below 100: two, below 1000: one,
            ' otherwise none). For example, 220 V and 5 A give 3300, so a raw P_ALL of 10000 shows
            ' as "3300" with no decimals.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 10 Then
                TextBox_P.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_Q.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_S.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 100 Then
                TextBox_P.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_Q.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_S.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) * 3 < 1000 Then
                TextBox_P.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_Q.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_S.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                TextBox_P.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_Q.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_S.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
            End If


            ' Power factor is raw / 10000 with no range applied, so a raw 9850 shows as "0.985";
            ' frequency is raw / 100, so 5000 shows as "50.00".
            TextBox_PF.Text = Format(PF_ALL / 10000, "0.000")
            TextBox_F.Text = Format(F / 100, "0.00")

            ' Per-phase P, Q and S scale by vrange * irange / 10000 without the factor 3, and
            ' their thresholds are the total thresholds divided by 3 (3, 30, 300, 3000), giving
            ' four down to zero decimals. For example, 220 V and 5 A give 1100, which falls below
            ' 3000, so raw 10000 shows as "1100.0".
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3 Then
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30 Then
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300 Then
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000 Then
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0.0")
            Else
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "0")
            End If

            ' Per-phase power factors use the same fixed / 10000 scaling and three decimals as the
            ' total.
            TextBox_PFA.Text = Format(PF_array(0) / 10000, "0.000")
            TextBox_PFB.Text = Format(PF_array(1) / 10000, "0.000")
            TextBox_PFC.Text = Format(PF_array(2) / 10000, "0.000")
            ' Energy counters are scaled by vrange * irange / 3600000 and always shown with one
            ' decimal; for example, with vrange * irange = 1100, a raw FKWH of 3600000 shows as
            ' "1100.0". The leading 1 * does not change the value.
            TextBox_FKWH.Text = Format(1 * FKWH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH.Text = Format(1 * NKWH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_FKVAH.Text = Format(1 * FKVAH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKVAH.Text = Format(1 * NKVAH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")

            '求平均值
            calt_count = calt_count + 1

            ' calt_count was just incremented, so samples 1 to calt_all_count - 1 are accumulated
            ' here and the sample that reaches calt_all_count only triggers the average below. For
            ' example, with calt_all_count = 10, nine samples are summed and the tenth is used
            ' only for its live display.
            If calt_count < calt_all_count Then
                ' The running sums hold raw, unscaled values; scaling by range happens only when
                ' the average is shown, so a range changed mid-window scales the whole window's
                ' sum by the new range.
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

                all_p_value = all_p_value + P_ALL
                all_q_value = all_q_value + Q_ALL
                all_s_value = all_s_value + S_ALL

                all_pf_value = all_pf_value + PF_ALL

                all_f_value = all_f_value + F


                ' Each maximum and minimum box is rewritten only when a new extreme arrives, so it
                ' shows the scaled value of the extreme sample at the range in force at that
                ' moment. The stored extremes stay raw because the average later subtracts them
                ' from the raw sums.
                If I_array(0) > max_ia_value Then
                    max_ia_value = I_array(0)
                    ' Current extremes are scaled like the live current (irange / 10000) but
                    ' formatted separately from the range-based decimal choice used above.
                    TextBox_maxia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If I_array(0) < min_ia_value Then
                    min_ia_value = I_array(0)
                    TextBox_minia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If I_array(1) > max_ib_value Then
                    max_ib_value = I_array(1)
                    TextBox_maxib.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If I_array(1) < min_ib_value Then
                    min_ib_value = I_array(1)
                    TextBox_minib.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If I_array(2) > max_ic_value Then
                    max_ic_value = I_array(2)
                    TextBox_maxic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If I_array(2) < min_ic_value Then
                    min_ic_value = I_array(2)
                    TextBox_minic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If V_array(0) > max_va_value Then
                    max_va_value = V_array(0)
                    TextBox_maxva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(0) < min_va_value Then
                    min_va_value = V_array(0)
                    TextBox_minva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(1) > max_vb_value Then
                    max_vb_value = V_array(1)
                    TextBox_maxvb.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(1) < min_vb_value Then
                    min_vb_value = V_array(1)
                    TextBox_minvb.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(2) > max_vc_value Then
                    max_vc_value = V_array(2)
                    TextBox_maxvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If
                If V_array(2) < min_vc_value Then
                    min_vc_value = V_array(2)
                    TextBox_minvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000, "")
                End If

                ' Per-phase power extremes are scaled by vrange * irange / 10000 to match the
                ' per-phase live display; their reset values are -32767 and 32767, so negative
                ' power can still register as a maximum.
                If P_array(0) > max_pa_value Then
                    max_pa_value = P_array(0)
                    TextBox_maxpa.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If P_array(0) < min_pa_value Then
                    min_pa_value = P_array(0)
                    TextBox_minpa.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If P_array(1) > max_pb_value Then
                    max_pb_value = P_array(1)
                    TextBox_maxpb.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If P_array(1) < min_pb_value Then
                    min_pb_value = P_array(1)
                    TextBox_minpb.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If P_array(2) > max_pc_value Then
                    max_pc_value = P_array(2)
                    TextBox_maxpc.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If P_array(2) < min_pc_value Then
                    min_pc_value = P_array(2)
                    TextBox_minpc.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If Q_array(0) > max_qa_value Then
                    max_qa_value = Q_array(0)
                    TextBox_maxqa.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If Q_array(0) < min_qa_value Then
                    min_qa_value = Q_array(0)
                    TextBox_minqa.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If Q_array(1) > max_qb_value Then
                    max_qb_value = Q_array(1)
                    TextBox_maxqb.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If Q_array(1) < min_qb_value Then
                    min_qb_value = Q_array(1)
                    TextBox_minqb.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If Q_array(2) > max_qc_value Then
                    max_qc_value = Q_array(2)
                    TextBox_maxqc.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If Q_array(2) < min_qc_value Then
                    min_qc_value = Q_array(2)
                    TextBox_minqc.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                ' Total extremes include the factor 3, matching the total display, and compare the
                ' raw P_ALL, Q_ALL and S_ALL against their own sentinel values set at reset.
                If P_ALL > max_p_value Then
                    max_p_value = P_ALL
                    TextBox_maxp.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If P_ALL < min_p_value Then
                    min_p_value = P_ALL
                    TextBox_minp.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If Q_ALL > max_q_value Then
                    max_q_value = Q_ALL
                    TextBox_maxq.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If Q_ALL < min_q_value Then
                    min_q_value = Q_ALL
                    TextBox_minq.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If

                If S_ALL > max_s_value Then
                    max_s_value = S_ALL
                    TextBox_maxs.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If
                If S_ALL < min_s_value Then
                    min_s_value = S_ALL
                    TextBox_mins.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                End If


                ' Power factor extremes start from -20000 and 20000, wider than any raw power
                ' factor the / 10000 display scale expects (up to 1.000, i.e. 10000), so the first
                ' sample always replaces both.
                If PF_ALL > max_pf_value Then
                    max_pf_value = PF_ALL
                    TextBox_maxpf.Text = Format(PF_ALL / 10000, "")
                End If
                If PF_ALL < min_pf_value Then
                    min_pf_value = PF_ALL
                    TextBox_minpf.Text = Format(PF_ALL / 10000, "")
                End If

                ' Frequency extremes start at 0 and 500000, so the first positive sample in a
                ' window becomes both the maximum and the minimum.
                If F > max_f_value Then
                    max_f_value = F
                    TextBox_maxf.Text = Format(F / 100, "")
                End If
                If F < min_f_value Then
                    min_f_value = F
                    TextBox_minf.Text = Format(F / 100, "")
                End If

            Else
                ' Restarting the count here means the next call counts as sample 1 of a fresh
                ' window; it is cleared again after the reset block.
                calt_count = 0
                ' Trimmed mean: the window's highest and lowest raw values are removed from the
                ' sum of calt_all_count - 1 samples, leaving calt_all_count - 3. For example, with
                ' calt_all_count = 10 and nine summed currents totalling 45000, a maximum of 5400
                ' and a minimum of 4600, the result is (45000 - 5400 - 4600) / 7 = 5000, which
                ' shows as 2.5 at range 5. CLng rounds the numerator to a whole number before the
                ' floating-point division, and calt_all_count must be above 3 for the divisor to
                ' be positive.
                TextBox_avgia.Text = Format((CLng(all_ia_value - max_ia_value - min_ia_value) / CLng((calt_all_count - 3))) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgib.Text = Format((CLng(all_ib_value - max_ib_value - min_ib_value) / CLng((calt_all_count - 3))) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgic.Text = Format((CLng(all_ic_value - max_ic_value - min_ic_value) / CLng((calt_all_count - 3))) * Val(TextBox_irange.Text) / 10000, "")

                ' Voltage averages use the same trimming and divisor but are scaled by vrange
                ' instead of irange.
                TextBox_avgva.Text = Format((CLng(all_va_value - max_va_value - min_va_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvb.Text = Format((CLng(all_vb_value - max_vb_value - min_vb_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvc.Text = Format((CLng(all_vc_value - max_vc_value - min_vc_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) / 10000, "")

                ' Per-phase P and Q averages are scaled by vrange * irange / 10000, as in the live
                ' per-phase display.
                TextBox_avgpa.Text = Format((CLng(all_pa_value - max_pa_value - min_pa_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgpb.Text = Format((CLng(all_pb_value - max_pb_value - min_pb_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgpc.Text = Format((CLng(all_pc_value - max_pc_value - min_pc_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")

                TextBox_avgqa.Text = Format((CLng(all_qa_value - max_qa_value - min_qa_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqb.Text = Format((CLng(all_qb_value - max_qb_value - min_qb_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqc.Text = Format((CLng(all_qc_value - max_qc_value - min_qc_value) / CLng((calt_all_count - 3))) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")

                ' Total averages add the factor 3, like the live totals. S uses the same trimming
                ' even though its reset maximum is 0 rather than negative.
                TextBox_avgp.Text = Format((CLng(all_p_value - max_p_value - min_p_value) / CLng((calt_all_count - 3))) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgq.Text = Format((CLng(all_q_value - max_q_value - min_q_value) / CLng((calt_all_count - 3))) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgs.Text = Format((CLng(all_s_value - max_s_value - min_s_value) / CLng((calt_all_count - 3))) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                ' The average power factor and frequency boxes show the current sample's value,
                ' scaled as in the live display, rather than a value built from all_pf_value or
                ' all_f_value.
                TextBox_avgpf.Text = Format(PF_ALL / 10000, "")
                TextBox_avgf.Text = Format(F / 100, "")

                ' Resetting to sentinels lets the next window's first sample replace both
                ' extremes. Currents and voltages use maximum 0 and minimum 32767; sums return to
                ' 0 so the next trimmed mean covers only the next window.
                max_ia_value = 0
                min_ia_value = 32767
                avg_ia_value = 0
                all_ia_value = 0
                max_ib_value = 0
                min_ib_value = 32767
                avg_ib_value = 0
                all_ib_value = 0
                max_ic_value = 0
                min_ic_value = 32767
                avg_ic_value = 0
                all_ic_value = 0

                max_va_value = 0
                min_va_value = 32767
                avg_va_value = 0
                all_va_value = 0
                max_vb_value = 0
                min_vb_value = 32767
                avg_vb_value = 0
                all_vb_value = 0
                max_vc_value = 0
                min_vc_value = 32767
                avg_vc_value = 0
                all_vc_value = 0

                ' Per-phase active and reactive values start their maximum at -32767 rather than
                ' 0, so a window of all-negative readings still records a real maximum to
                ' subtract.
                max_pa_value = -32767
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

                ' Totals use sentinels ten times wider (±327670) than the per-phase ones; the
                ' minimum for Q starts at 32767 instead.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0

                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0

                ' These power factor and frequency sentinels must bracket every raw value the
                ' device can send; otherwise a whole window could leave the stored extreme at its
                ' sentinel, and the trimmed mean would subtract that sentinel instead.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0

                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0

                ' Clears calt_count a second time after the accumulators are reset, leaving the
                ' window empty whichever of the two assignments a later edit keeps.
                calt_count = 0

            End If

        Else
            ' With the flag set, the reply is only appended on its own line; the counter, the
            ' scaled boxes and the averaging window are left unchanged.
            TextBoxRecieve.Text = TextBoxRecieve.Text + str + vbNewLine
        End If

    End Sub

End Class
