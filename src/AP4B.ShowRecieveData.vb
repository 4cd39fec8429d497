' Updates the form after each received frame. In one mode it shows the raw string, rescales the
' latest three-phase voltage, current, power, power-factor, frequency and temperature readings
' into text boxes, and keeps windowed sums, maxima and minima. In the other mode it appends the
' string and consumes a pending flag code. The readings come from class fields such as V_array,
' I_array, P_array, Q_array, S_array, PF_array, P_ALL, Q_ALL, S_ALL, PF_ALL, F and TEMP, not from
' the string argument, so those fields must hold the current frame when the method runs. Scaling
' depends on TextBox_vrange and TextBox_irange, which are read with Val on every use. Statistics
' persist across calls: calt_count counts frames up to calt_all_count, and at that point trimmed
' averages are shown and every accumulator and extreme is reset for the next window.
Imports System.Threading.Thread

Partial Public Class AP4B
    Inherits Form

    ''' <summary>
    ''' Called once per received frame. flay_receive_static selects the full measurement display
    ''' when it is 0 and a plain append log for any other value. It writes control properties
    ''' directly, so under WinForms it has to run on the thread that owns the form.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' In this mode the receive box is overwritten, so only the latest frame string is visible.
        ' The Else branch appends instead.
        If flay_receive_static = 0 Then
            TextBoxRecieve.Text = str  '接收到的字符串进行显示  

            '组帧示波器数据显示部分
            receive_data_count = receive_data_count + 1
            ' The frame counter grows on every frame in this mode and is never reset here.
            ' Assigning it to Text relies on VB's implicit conversion to string.
            TextBox_receive_count.Text = receive_data_count

            ' A log line is added only when the tab at index 2 is selected and flay_receive_arer
            ' equals 55. Frames that arrive while another tab is open are never logged. And
            ' evaluates both operands, which is harmless here because both are plain reads.
            If TabControl1.SelectedIndex = 2 And flay_receive_arer = 55 Then
                ' The time parts are not zero-padded, so 9:05:03 prints as 9:5:3. Each entry ends
                ' with CR LF so the next frame starts on a new line.
                RichTextBox_receive.Text &= "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & Chr(13) & Chr(10)
            End If                  '将接收到的数据显示到接收数据文本区


            ' A raw reading is treated as a fraction of 10000 of the range: value = raw × range /
            ' 10000. The branches only change the number of decimals, dropping one per decade of
            ' range so the shown digit count stays roughly constant. Example: V_array(0)=5000 with
            ' range 220 falls into the < 1000 branch and shows 5000×220/10000 = 110.00. An empty
            ' or non-numeric range gives Val 0, so the first branch prints 0.0000.
            If Val(TextBox_vrange.Text) < 10 Then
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
            ' Current uses the same scheme with TextBox_irange. Thresholds of 10, 100, 1000 and
            ' 10000 choose four down to zero decimals. Example: I_array(1)=2500 with range 5 shows
            ' 2500×5/10000 = 1.2500.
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

            ' Total P, Q and S carry a factor of 3 over a per-phase value. The decimal choice
            ' tests 3×Vrange×Irange against 10, 100 and 1000. Example: ranges 220 and 5 give 3300,
            ' which takes the Else branch, so P_ALL=2000 shows 2000×3×220×5/10000 = 660.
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
            ' Power factor is raw/10000 and frequency is raw/100, both independent of the range
            ' boxes. Example: PF_ALL=9800 shows 0.980 and F=5000 shows 50.00.
            TextBox_PF.Text = Format(PF_ALL / 10000, "0.000")
            TextBox_F.Text = Format(F / 100, "0.00")
            ' Per-phase powers use Vrange×Irange without the factor of 3. Thresholds of 3, 30, 300
            ' and 3000 give four down to zero decimals. Example: 220 and 5 give 1100, so the <
            ' 3000 branch uses one decimal, and P_array(0)=1000 shows 110.0.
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

            ' Per-phase power factors always use three decimals, whatever the ranges are.
            TextBox_PFA.Text = Format(PF_array(0) / 10000, "0.000")
            TextBox_PFB.Text = Format(PF_array(1) / 10000, "0.000")
            TextBox_PFC.Text = Format(PF_array(2) / 10000, "0.000")
            ' Temperature is raw/10. Example: TEMP=253 shows 25.3.
            TextBox_TEMP.Text = Format(TEMP / 10, "0.0")
            ' INPUT_TYPE codes map to combo indexes: 16–19 become 0–3 and 21–32 become 4–15, so
            ' the two runs sit back to back in the list. Code 20 and any other code leave the
            ' selection unchanged. Example: 21 − 17 = 4 follows directly after 19 − 16 = 3.
            If INPUT_TYPE > 15 And INPUT_TYPE < 20 Then
                ComboBox_INPUT_TYPE.SelectedIndex = INPUT_TYPE - 16
            ElseIf INPUT_TYPE > 20 And INPUT_TYPE < 33 Then
                ComboBox_INPUT_TYPE.SelectedIndex = INPUT_TYPE - 17
            End If
            ' INPUT_RANGE is used directly as the index, so it must be -1 or lie within the
            ' combo's item count. WinForms throws ArgumentOutOfRangeException for any other value.
            ComboBox_INTPUT_RANGE.SelectedIndex = INPUT_RANGE


            '进行计算数据
            calt_count = calt_count + 1
            ' calt_count is incremented before this test. After a reset to 0, frames 1 through
            ' calt_all_count−1 are accumulated, and the frame that reaches calt_all_count only
            ' triggers the averaging, without adding its own values. Example: with calt_all_count
            ' = 10, nine frames are summed and the tenth prints the averages.
            If calt_count < calt_all_count Then
                ' Sums are kept in raw counts. Range scaling is applied only when the averages are
                ' displayed.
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

                ' Extremes are tracked in raw counts. Each box is rewritten only when a new
                ' extreme arrives, scaled by the range in effect at that moment. The empty format
                ' string yields the number's general form with no fixed decimal count.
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


                ' Signed power readings are compared against the sentinels set in the reset block,
                ' -32767 for a max and 32767 for a min. Any first sample inside that span
                ' therefore replaces both extremes.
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
                ' Total extremes use the same factor of 3 as the live total display, so the max
                ' and min boxes match the scale of TextBox_P, TextBox_Q and TextBox_S.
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
                ' Power-factor and frequency extremes use the same divisors as their live boxes,
                ' 10000 and 100.
                If PF_ALL > max_pf_value Then
                    max_pf_value = PF_ALL
                    TextBox_maxpf.Text = Format(PF_ALL / 10000, "")
                End If
                If PF_ALL < min_pf_value Then
                    min_pf_value = PF_ALL
                    TextBox_minpf.Text = Format(PF_ALL / 10000, "")
                End If
                If F > max_f_value Then
                    max_f_value = F
                    TextBox_maxf.Text = Format(F / 100, "")
                End If
                If F < min_f_value Then
                    min_f_value = F
                    TextBox_minf.Text = Format(F / 100, "")
                End If
            Else
                ' The window is complete, so the counter restarts and the next call begins a new
                ' window. Each average is trimmed: the window's max and min are subtracted from
                ' the sum, and the rest is divided by calt_all_count − 3, which is the
                ' calt_all_count − 1 summed frames less those two. Example: with calt_all_count
                ' 10, summed currents of 45000 with max 5200 and min 4800 give 35000/7 = 5000 raw,
                ' shown as 5000×range/10000. calt_all_count must exceed 3 or the divisor becomes
                ' zero or negative.
                calt_count = 0
                '显示数据

                TextBox_avgia.Text = Format((all_ia_value - max_ia_value - min_ia_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgib.Text = Format((all_ib_value - max_ib_value - min_ib_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgic.Text = Format((all_ic_value - max_ic_value - min_ic_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgva.Text = Format((all_va_value - max_va_value - min_va_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvb.Text = Format((all_vb_value - max_vb_value - min_vb_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000, "")
                TextBox_avgvc.Text = Format((all_vc_value - max_vc_value - min_vc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000, "")


                ' Per-phase power averages apply the same trimming and then scale by
                ' Vrange×Irange, matching the per-phase live boxes.
                TextBox_avgpa.Text = Format((all_pa_value - max_pa_value - min_pa_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgpb.Text = Format((all_pb_value - max_pb_value - min_pb_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgpc.Text = Format((all_pc_value - max_pc_value - min_pc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqa.Text = Format((all_qa_value - max_qa_value - min_qa_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqb.Text = Format((all_qb_value - max_qb_value - min_qb_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgqc.Text = Format((all_qc_value - max_qc_value - min_qc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                ' Total averages add the factor of 3 after the trimmed division, the same factor
                ' used by the live total display.
                TextBox_avgp.Text = Format((all_p_value - max_p_value - min_p_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgq.Text = Format((all_q_value - max_q_value - min_q_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")
                TextBox_avgs.Text = Format((all_s_value - max_s_value - min_s_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000, "")




                ' The power-factor and frequency average boxes take the current frame's value, not
                ' a figure computed from all_pf_value or all_f_value.
                TextBox_avgpf.Text = Format(PF_ALL / 10000, "")
                TextBox_avgf.Text = Format(F / 100, "")


                '数据清零
                max_ia_value = 0
                ' Every accumulator and extreme is reset here. A max starts low and a min starts
                ' high, so samples in the next window replace them. The avg_ fields are only
                ' zeroed in this method and are not read by it.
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

                ' Per-phase P and Q extremes start at -32767 and 32767, so signed samples of
                ' either sign replace them.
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
                ' Total P, Q and S extremes use sentinels ten times wider than the per-phase ones,
                ' in line with their wider accumulated values.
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
                ' Power-factor extremes start at ±20000. The frequency min starts at 500000, above
                ' any reading compared against it here.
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
            ' When flay_receive_static is non-zero, each frame string is appended on its own line.
            ' No measurement field is displayed, counted or accumulated in this mode.
            TextBoxRecieve.Text += str & Chr(13) & Chr(10) '接收到的字符串进行显示 
            ' A pending flay_read_pwm of 209 sets flay_pwm to 0, and 210 sets it to 1. The request
            ' is cleared in both cases, so a later frame does not apply it again. Any other value
            ' leaves both flags unchanged.
            If flay_read_pwm = 209 Then
                flay_read_pwm = 0
                flay_pwm = 0
            ElseIf flay_read_pwm = 210 Then
                flay_read_pwm = 0
                flay_pwm = 1
            End If
        End If

    End Sub

End Class
