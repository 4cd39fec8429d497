' Refreshes the AP32 form each time a received string is passed in. In live mode it shows and
' counts the string and can log it. It then turns the raw integer readings held in the shared
' fields (V_array, I_array, P_array, Q_array, S_array, PF_array, the _ALL totals, F and the energy
' counters) into scaled text, using the ranges typed in TextBox_vrange and TextBox_irange. It also
' feeds a statistics window: samples are summed and their extremes tracked until calt_all_count is
' reached, then trimmed averages are shown and every accumulator is reseeded. The method reads
' those reading fields but never writes them, so they must hold the current sample when it is
' called.
Partial Public Class AP32
    Inherits Form

    ''' <summary>
    ''' Every number shown comes from the shared reading fields, not from str, which is only
    ''' displayed and logged. The counters, sums and min/max fields it changes are form fields, so
    ''' they persist from one call to the next.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' Zero selects live mode, where the display and statistics below are updated. Any other
        ' value skips all of that and only appends str in the Else branch at the end.
        If flay_receive_static = 0 Then

            ' In live mode the box is overwritten rather than added to, so it only ever holds the
            ' latest string.
            TextBoxRecieve.Text = str
            ' receive_data_count rises only in live mode, so strings appended in the other mode
            ' are not counted. The Integer is assigned to Text through implicit conversion.
            receive_data_count = receive_data_count + 1
            TextBox_receive_count.Text = receive_data_count
            ' A log line is added only when the third tab (index 2) is selected and
            ' flay_receive_arer equals 55.
            If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then

                ' Each log line holds the running count, the clock time built from Hour, Minute
                ' and Second without zero padding (9:05:03 appears as 9:5:3), then the raw string.
                ' The whole Text is reassigned on every call, so the log grows by one line for
                ' each string received while the condition holds.
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now) & " " & str & vbCrLf
            End If

            '**********************************************************
            If Val(TextBox_vrange.Text) < 10 Then
                ' Each reading is scaled as raw × range / 10000, so a raw value of 10000 equals
                ' the full range typed in TextBox_vrange. The If chain only chooses the number of
                ' decimals: the larger the range, the fewer decimals. Example: a range of 220
                ' takes the < 1000 branch, so V_array(0) = 5000 gives 5000 × 220 / 10000 = 110,
                ' shown as 110.00. Val returns 0 for text that is not a number, which lands in the
                ' first branch and shows 0.0000.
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
            ' Current uses the same scheme with TextBox_irange: raw × range / 10000, with decimals
            ' chosen by the range. Example: a range of 5 takes the < 10 branch, so I_array(1) =
            ' 2500 shows as 1.2500.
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

            ' Totals are multiplied by 3 as well as by both ranges, so the decimal choice tests 3
            ' × vrange × irange and goes no finer than three decimals. Example: vrange 220 and
            ' irange 5 give 3300, which is not below 1000, so P_ALL = 5000 shows 5000 × 3 × 1100 /
            ' 10000 = 1650 with no decimals.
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

            ' PF_ALL carries no range factor. It is only divided by 10000 and always shown with
            ' three decimals, so a raw 9850 shows as 0.985.
            TextBox_PF.Text = Format(PF_ALL / 10000, "0.000")
            ' F is divided by 100 and always shown with two decimals, so 5000 becomes 50.00.
            ' Neither range box affects it.
            TextBox_F.Text = Format(F / 100, "0.00")

            ' Per-element values use vrange × irange without the factor 3, and their decimals are
            ' chosen from that product alone. With vrange 220 and irange 5 the product 1100 is
            ' below 3000, so P_array(0) = 5000 shows 5000 × 1100 / 10000 = 550.0. P, Q and S share
            ' one branch, so all nine boxes always show the same number of decimals.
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

            ' Per-element PF entries, like PF_ALL, are scaled by 10000 only and keep three
            ' decimals whatever the ranges.
            TextBox_PFA.Text = Format(PF_array(0) / 10000, "0.000")
            TextBox_PFB.Text = Format(PF_array(1) / 10000, "0.000")
            TextBox_PFC.Text = Format(PF_array(2) / 10000, "0.000")
            ' The four energy counters are multiplied by both ranges, divided by 3600000 and shown
            ' with one decimal; the leading 1 × does not change the value. Example: FKWH = 7200000
            ' shows 2.0 when vrange × irange = 1, and 2200.0 when the product is 1100.
            TextBox_FKWH.Text = Format(1 * FKWH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKWH.Text = Format(1 * NKWH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_FKVAH.Text = Format(1 * FKVAH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")
            TextBox_NKVAH.Text = Format(1 * NKVAH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000, "0.0")

            '**********************************************************

            calt_count = calt_count + 1
            ' calt_count has already been incremented for this call. With calt_all_count = 10, the
            ' calls that bring it to 1 through 9 are accumulated, and the tenth computes the
            ' averages instead of adding its own sample. A window therefore sums calt_all_count −
            ' 1 samples, and dropping one max and one min leaves calt_all_count − 3, which is the
            ' divisor used below.
            If calt_count < calt_all_count Then
                ' Sums are kept in raw units. Scaling by the ranges happens only when the averages
                ' are displayed, so the range in effect at that moment applies to the whole
                ' window.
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


                ' Extremes are compared and stored raw. Their text box changes only when a new
                ' extreme appears, scaled with the range in effect at that moment. Each test is a
                ' separate If, so after the reseed to 0 and 32767 any first sample from 1 to 32766
                ' sets both max and min. The stored raw extremes are the values subtracted from
                ' the sums when the window closes.
                If I_array(0) > max_ia_value Then
                    max_ia_value = I_array(0)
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
                ' Power extremes are scaled by vrange × irange, matching the per-element display
                ' above. Their max seed on reset is −32767, so a negative reading can still become
                ' the maximum.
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
                ' Total extremes keep the factor 3 used in the live total display, so a maximum
                ' shown here matches what TextBox_P showed when that sample arrived.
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
                ' PF extremes are divided by 10000 only. With the reset seeds of −20000 and 20000,
                ' any first sample strictly between them sets both.
                If PF_ALL > max_pf_value Then
                    max_pf_value = PF_ALL
                    TextBox_maxpf.Text = Format(PF_ALL / 10000, "")

                End If
                If PF_ALL < min_pf_value Then
                    min_pf_value = PF_ALL
                    TextBox_minpf.Text = Format(PF_ALL / 10000, "")

                End If
                ' F extremes are divided by 100 as in the live display. With seeds of 0 and
                ' 500000, any first sample from 1 to 499999 sets both.
                If F > max_f_value Then
                    max_f_value = F
                    TextBox_maxf.Text = Format(F / 100, "")

                End If
                If F < min_f_value Then
                    min_f_value = F
                    TextBox_minf.Text = Format(F / 100, "")

                End If

            Else
                ' The window is complete. calt_count restarts at 0, so the next call raises it to
                ' 1 and starts a new window. This call's sample is neither summed nor compared, so
                ' it is left out of these averages.
                calt_count = 0
                ' Each average is a trimmed mean: the sum minus its largest and smallest sample,
                ' divided by calt_all_count − 3, then scaled like the live value. Example with
                ' calt_all_count = 5: samples 100, 120, 110 and 130 sum to 460; removing 130 and
                ' 100 leaves 230 over 2 samples, or 115 raw, which with irange 5 shows 115 × 5 /
                ' 10000 = 0.0575. The divisor is positive only when calt_all_count is greater than
                ' 3.
                TextBox_avgia.Text = Format(((all_ia_value - max_ia_value - min_ia_value) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgib.Text = Format(((all_ib_value - max_ib_value - min_ib_value) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgic.Text = Format(((all_ic_value - max_ic_value - min_ic_value) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgva.Text = Format(((all_va_value - max_va_value - min_va_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvb.Text = Format(((all_vb_value - max_vb_value - min_vb_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvc.Text = Format(((all_vc_value - max_vc_value - min_vc_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / 10000, "")
                ' Per-element power averages use vrange × irange without the factor 3, as in the
                ' per-element display.
                TextBox_avgpa.Text = Format(((all_pa_value - max_pa_value - min_pa_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgpb.Text = Format(((all_pb_value - max_pb_value - min_pb_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgpc.Text = Format(((all_pc_value - max_pc_value - min_pc_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqa.Text = Format(((all_qa_value - max_qa_value - min_qa_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqb.Text = Format(((all_qb_value - max_qb_value - min_qb_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqc.Text = Format(((all_qc_value - max_qc_value - min_qc_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")

                ' Total averages add the factor 3, matching TextBox_P, TextBox_Q and TextBox_S.
                TextBox_avgp.Text = Format(((all_p_value - max_p_value - min_p_value) / (calt_all_count - 3)) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgq.Text = Format(((all_q_value - max_q_value - min_q_value) / (calt_all_count - 3)) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgs.Text = Format(((all_s_value - max_s_value - min_s_value) / (calt_all_count - 3)) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                ' These two boxes take PF_ALL and F from the current call, scaled as in the live
                ' display, not from the window sums.
                TextBox_avgpf.Text = Format(PF_ALL / 10000, "")
                TextBox_avgf.Text = Format(F / 100, "")
                ' Every accumulator is reseeded for the next window. Sums and avg fields go to 0,
                ' min fields to a high value and max fields to a low one, so the first sample of
                ' the new window sets both extremes. The accumulating branch compares against
                ' these seeds, so changing a seed changes which first samples can register as
                ' extremes.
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
                ' Power fields get a max seed of −32767 instead of the 0 used for V and I, so
                ' negative readings can become a window maximum.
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

                ' The seeds for the total fields are set one by one, with P at ±327670, ten times
                ' the per-element magnitude. Check each max/min pair when changing how large these
                ' totals can be.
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
                ' The PF seeds of ±20000 and the F seeds of 0 and 500000 bound the raw values
                ' compared in the PF and F extreme checks above.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0
                calt_count = 0
            End If
        Else
            ' In this mode the string is appended with a line break instead of replacing the text.
            ' No counter, display field or statistic changes, so an open statistics window picks
            ' up where it stopped once the flag returns to 0.
            TextBoxRecieve.Text += str & vbCrLf
        End If
    End Sub


End Class
