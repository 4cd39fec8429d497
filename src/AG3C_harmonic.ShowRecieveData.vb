Imports System.Drawing.Printing
Imports System.IO.Ports
Imports Microsoft.Win32
Partial Public Class AG3C_harmonic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates the form from the most recently decoded frame. flay_receive_static selects what is
    ''' shown: 0 shows live values and window statistics, 1 appends the raw text, 2 shows harmonic
    ''' values, and 3 shows fundamental and harmonic quantities. Any other value changes nothing.
    ''' The arrays and totals read here must already hold the decoded frame, because str is only
    ''' displayed. Controls are written directly, so this must run on the UI thread.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' The mode is read when this method runs, not when the frame was decoded, so the branch
        ' taken follows whatever value Load, Button1_Click or TabControl1_Selected last stored.
        ' Mode 0 reads the fields filled by the 55-byte decode in SerialPort_DataReceived, mode 2
        ' reads har_value_array, and mode 3 reads the f, h and fpf arrays.
        If flay_receive_static = 0 Then

            ' Mode 0 replaces the box with the latest frame only, unlike mode 1.
            TextBoxRecieve.Text = str

            ' The count is incremented before logging so the log line number matches the count
            ' box.
            receive_data_count = receive_data_count + 1
            ' Only this mode-0 branch increments receive_data_count. Timer1_Tick shows
            ' send_data_count minus this value as the error count, so replies displayed under
            ' modes 2 and 3 do not lower that figure. The integer is turned into text by implicit
            ' conversion.
            TextBox_receive_count.Text = receive_data_count

            ' The history log is appended only while tab 4 is selected and flay_receive_arer is
            ' 55. Frames received at other times are still counted and displayed but not logged.
            If TabControl1.SelectedIndex = 4 And flay_receive_arer = 55 Then

                ' The time stamp joins Hour, Minute and Second with no zero padding, so 09:05:03
                ' is logged as 9:5:3. This matches the send lines that Timer1_Tick writes into the
                ' same box.
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If

            ' Val returns 0 for empty or non-numeric text, so a blank range box shows zeros in the
            ' finest format. Raw readings are in ten-thousandths of the range: raw 10000 at range
            ' 220 shows 220.00. Decimal places drop as the range grows, so the field keeps about
            ' the same number of significant digits.
            If Val(TextBox_vrange.Text) < 10 Then
                ' Per-phase boxes throughout this method cover indices 0 and 2 only. Index 1 is
                ' used only in the statistics.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.0000")
                ' Val stops at the first character it cannot read. Text such as 2.2.0, which the
                ' key filter lets through, therefore scales as 2.2. In this tier, raw 10000 at
                ' range 5 shows 5.0000.
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then
                ' For ranges from 10 up to 100, raw 10000 at range 57.7 shows 57.700 and raw 5000
                ' at range 10 shows 5.000.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.000")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                ' Raw 4545 at range 380 is 172.71, shown with two decimals.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.00")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                ' Ranges from 1000 up to 10000 keep one decimal: raw 10000 at range 1000 shows
                ' 1000.0.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.0")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.0")
            Else
                ' From range 10000 up, the value is rounded to a whole number: raw 12345 at range
                ' 10000 shows 12345.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0")

            End If

            ' Current uses the same scaling and tiers. Raw 5000 at range 5 shows 2.5000.
            If Val(TextBox_irange.Text) < 10 Then
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
            ElseIf Val(TextBox_irange.Text) < 100 Then
                ' Raw 8000 at range 10 shows 8.000.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_irange.Text) < 1000 Then
                ' Raw 2500 at range 200 shows 50.00.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_irange.Text) < 10000 Then
                ' Raw 10000 at range 1500 shows 1500.0.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.0")
            Else
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "0")

            End If

            ' Total power is raw × voltage range × current range / 1000, with decimal places
            ' tiered on the product of the ranges. Raw 5000 at ranges 220 and 5 (product 1100)
            ' shows 5500 with no decimals.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 10 Then
                ' For a product below 10, raw 1234 at ranges 1 and 5 gives 1234 × 5 / 1000 =
                ' 6.170. A blank or unreadable range box makes the product 0, which also falls in
                ' this tier.
                TextBox_P.Text = Format(P_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.000")
                TextBox_Q.Text = Format(Q_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.000")
                TextBox_S.Text = Format(S_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 100 Then
                ' Raw 5000 at ranges 57.7 and 1 gives 5000 × 57.7 / 1000 = 288.50.
                TextBox_P.Text = Format(P_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
                TextBox_Q.Text = Format(Q_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
                TextBox_S.Text = Format(S_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 1000 Then
                ' Raw 5000 at ranges 100 and 5 (product 500) shows 2500.0. Values made negative by
                ' the signed decode keep their sign, so raw -200 at the same ranges shows -100.0.
                TextBox_P.Text = Format(P_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
                TextBox_Q.Text = Format(Q_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
                TextBox_S.Text = Format(S_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
            Else
                TextBox_P.Text = Format(P_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")
                TextBox_Q.Text = Format(Q_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")
                TextBox_S.Text = Format(S_ALL * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")

            End If
            ' Raw power factor is in ten-thousandths: 9876 shows 0.988.
            TextBox_PF.Text = Format(PF_ALL / 10000.0, "0.000")
            ' Raw frequency is in hundredths: 5000 shows 50.00.
            TextBox_F.Text = Format(F / 100.0, "0.00")

            ' Per-phase power uses tiers at 3, 30, 300 and 3000 of the range product, rather than
            ' the 10, 100 and 1000 used for the totals.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3 Then
                ' In the two lowest per-phase tiers the divisor is 10000. Raw 10000 at ranges 1
                ' and 2 (product 2) shows 2.0000.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")

                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")


                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")

            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30 Then
                ' Raw 10000 at ranges 5 and 5 (product 25) shows 25.000.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")

                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")


                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300 Then
                ' From a product of 30 the divisor is 1000 instead of 10000. Raw 1000 at product
                ' 30 shows 30.00, while at product 29 the previous tier gives 2.900.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")

                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")


                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000 Then
                ' Raw 1000 at ranges 220 and 5 (product 1100) shows 1100.0.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")

                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")


                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0.0")
            Else
                ' Raw 1000 at ranges 380 and 10 (product 3800) shows 3800.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")

                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")


                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "0")


            End If
            ' The decoder sign-converts PF_array, so raw bytes giving 60536 arrive as -5000 and
            ' show -0.500.
            TextBox_PFA.Text = Format(PF_array(0) / 10000.0, "0.000")

            TextBox_PFC.Text = Format(PF_array(2) / 10000.0, "0.000")

            ' Energy counters are scaled by the range product and divided by 3600000. Raw 3600000
            ' at a range product of 1 shows 1.0, and at ranges 220 and 5 the same raw count shows
            ' 1100.0.
            TextBox_FKWH.Text = Format(1.0 * FKWH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000.0, "0.0")
            ' Multiplying by 1.0 first makes the whole expression Double. All four counters share
            ' one fixed one-decimal format instead of the range tiers above, and a blank range box
            ' makes each of them show 0.0.
            TextBox_NKWH.Text = Format(1.0 * NKWH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000.0, "0.0")
            TextBox_FKVAH.Text = Format(1.0 * FKVAH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000.0, "0.0")
            TextBox_NKVAH.Text = Format(1.0 * NKVAH * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 3600000.0, "0.0")


            ' Load starts calt_count at 0 and calt_all_count at 11. Frames 1 to 10 are therefore
            ' accumulated and frame 11 closes the window, giving a divisor of 8. Only frames shown
            ' in mode 0 advance this count.
            calt_count = calt_count + 1
            ' calt_count was already incremented, so samples are summed only while it stays below
            ' calt_all_count. The sample that reaches calt_all_count is not accumulated. It closes
            ' the window instead, computes the averages and resets the statistics.
            If calt_count < calt_all_count Then
                ' The sums hold raw readings. Range scaling is applied only when the window
                ' closes, using the range boxes' text at that moment.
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
                ' The total sums add the signed values of P_ALL, Q_ALL, S_ALL and PF_ALL, so
                ' negative readings lower the window total.
                all_p_value = all_p_value + P_ALL
                all_q_value = all_q_value + Q_ALL
                all_s_value = all_s_value + S_ALL
                all_pf_value = all_pf_value + PF_ALL
                all_f_value = all_f_value + F

                ' Extremes are kept in raw units. The text box is rewritten only when the extreme
                ' changes, and it is scaled with the range current at that moment, so a range
                ' change mid-window leaves older boxes at the old scale. The empty format string
                ' gives the general numeric format, so these boxes show every digit of the value.
                If I_array(0) > max_ia_value Then
                    max_ia_value = I_array(0)
                    TextBox_maxia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' A reading replaces the minimum only when it is strictly lower. While the start
                ' value 32767 is still in place, an unsigned current of 32767 or more therefore
                ' never becomes min_ia_value.
                If I_array(0) < min_ia_value Then
                    min_ia_value = I_array(0)
                    TextBox_minia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' Phase B extremes are tracked so the window statistics stay complete, but no
                ' phase B box is written here.
                If I_array(1) > max_ib_value Then
                    max_ib_value = I_array(1)
                End If
                If I_array(1) < min_ib_value Then
                    min_ib_value = I_array(1)
                End If
                If I_array(2) > max_ic_value Then
                    max_ic_value = I_array(2)
                    TextBox_maxic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If I_array(2) < min_ic_value Then
                    min_ic_value = I_array(2)
                    TextBox_minic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' Voltage extremes follow the same rule as current and are scaled by the voltage
                ' range only: raw 10000 at range 220 shows 220.
                If V_array(0) > max_va_value Then
                    max_va_value = V_array(0)
                    TextBox_maxva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If
                If V_array(0) < min_va_value Then
                    min_va_value = V_array(0)
                    TextBox_minva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If
                If V_array(1) > max_vb_value Then
                    max_vb_value = V_array(1)
                End If
                If V_array(1) < min_vb_value Then
                    min_vb_value = V_array(1)
                End If
                If V_array(2) > max_vc_value Then
                    max_vc_value = V_array(2)
                    TextBox_maxvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If
                If V_array(2) < min_vc_value Then
                    min_vc_value = V_array(2)
                    TextBox_minvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If
                ' Per-phase power extremes divide by 10000, whereas the live per-phase boxes
                ' switch to 1000 from a range product of 30. At ranges 220 and 5, a raw 1000 shows
                ' 110 here and 1100.0 in TextBox_PA.
                If P_array(0) > max_pa_value Then
                    max_pa_value = P_array(0)
                    TextBox_maxpa.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' The decoder maps per-phase power into -32768 to 32767. The minimum start of
                ' 32767 is undercut by every reading except 32767. The maximum start of -32767 is
                ' exceeded by every reading except -32768 and -32767.
                If P_array(0) < min_pa_value Then
                    min_pa_value = P_array(0)
                    TextBox_minpa.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If P_array(1) > max_pb_value Then
                    max_pb_value = P_array(1)
                End If
                If P_array(1) < min_pb_value Then
                    min_pb_value = P_array(1)
                End If
                If P_array(2) > max_pc_value Then
                    max_pc_value = P_array(2)
                    TextBox_maxpc.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If P_array(2) < min_pc_value Then
                    min_pc_value = P_array(2)
                    TextBox_minpc.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                ' Reactive per-phase values use the same signed range, starts and /10000 scaling
                ' as the active ones above.
                If Q_array(0) > max_qa_value Then
                    max_qa_value = Q_array(0)
                    TextBox_maxqa.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If Q_array(0) < min_qa_value Then
                    min_qa_value = Q_array(0)
                    TextBox_minqa.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If Q_array(1) > max_qb_value Then
                    max_qb_value = Q_array(1)
                End If
                If Q_array(1) < min_qb_value Then
                    min_qb_value = Q_array(1)
                End If
                If Q_array(2) > max_qc_value Then
                    max_qc_value = Q_array(2)
                    TextBox_maxqc.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If Q_array(2) < min_qc_value Then
                    min_qc_value = Q_array(2)
                    TextBox_minqc.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If


                If P_ALL > max_p_value Then
                    max_p_value = P_ALL
                    ' Extremes of the totals are scaled as raw × 3 × voltage range × current range
                    ' / 10000. Raw 5000 at ranges 220 and 5 shows 1650.
                    TextBox_maxp.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' The ±327670 starts lie outside every value the decoder can give P_ALL, so the
                ' first accumulated sample of a window sets both extremes.
                If P_ALL < min_p_value Then
                    min_p_value = P_ALL
                    TextBox_minp.Text = Format(P_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If Q_ALL > max_q_value Then
                    max_q_value = Q_ALL
                    TextBox_maxq.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' min_q_value starts at 32767 rather than 327670. A first Q_ALL of exactly 32767
                ' therefore does not set the minimum, although any lower reading does.
                If Q_ALL < min_q_value Then
                    min_q_value = Q_ALL
                    TextBox_minq.Text = Format(Q_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                ' The decoder sign-converts S_ALL, so a raw total of 32768 or more arrives
                ' negative and never exceeds the 0 start of max_s_value.
                If S_ALL > max_s_value Then
                    max_s_value = S_ALL
                    TextBox_maxs.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If
                If S_ALL < min_s_value Then
                    min_s_value = S_ALL
                    TextBox_mins.Text = Format(S_ALL * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                ' PF_ALL is signed. Raw 9876 shows 0.9876 here in general format, against 0.988 in
                ' the three-decimal live box.
                If PF_ALL > max_pf_value Then
                    max_pf_value = PF_ALL
                    TextBox_maxpf.Text = Format(PF_ALL / 10000.0, "")
                End If
                If PF_ALL < min_pf_value Then
                    min_pf_value = PF_ALL
                    TextBox_minpf.Text = Format(PF_ALL / 10000.0, "")
                End If
                ' Frequency extremes are unsigned hundredths, so raw 4998 shows 49.98. Every
                ' decoded F is at most 65535, which is below the 500000 start, so the first sample
                ' always sets the minimum. Any nonzero first reading replaces the 0 maximum.
                If F > max_f_value Then
                    max_f_value = F
                    TextBox_maxf.Text = Format(F / 100.0, "")
                End If
                If F < min_f_value Then
                    min_f_value = F
                    TextBox_minf.Text = Format(F / 100.0, "")
                End If

            Else
                ' Restarting the count here makes the next frame the first sample of a new window.
                calt_count = 0

                ' Trimmed average. The window holds calt_all_count - 1 accumulated samples, and
                ' dropping one maximum and one minimum leaves calt_all_count - 3, which is the
                ' divisor. With calt_all_count = 10, nine samples are summed and seven remain
                ' after trimming. calt_all_count must be greater than 3. The trim removes real
                ' samples only if each extreme was replaced at least once during the window.
                TextBox_avgia.Text = Format((all_ia_value - max_ia_value - min_ia_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000.0, "")
                ' Worked case with calt_all_count = 11: ten samples, eight at 5000, one at 5100
                ' and one at 4900, sum to 50000. Removing 5100 and 4900 leaves 40000, and dividing
                ' by 8 gives 5000. At range 5 that shows 2.5.
                TextBox_avgic.Text = Format((all_ic_value - max_ic_value - min_ic_value) / (calt_all_count - 3) * Val(TextBox_irange.Text) / 10000.0, "")

                ' Voltage averages use the voltage range only: a trimmed raw mean of 10000 at
                ' range 220 shows 220.
                TextBox_avgva.Text = Format((all_va_value - max_va_value - min_va_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000.0, "")
                TextBox_avgvc.Text = Format((all_vc_value - max_vc_value - min_vc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) / 10000.0, "")

                ' Per-phase power averages divide by 10000, like the extreme boxes. A trimmed raw
                ' mean of 1000 at ranges 220 and 5 shows 110.
                TextBox_avgpa.Text = Format((all_pa_value - max_pa_value - min_pa_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                TextBox_avgpc.Text = Format((all_pc_value - max_pc_value - min_pc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")

                TextBox_avgqa.Text = Format((all_qa_value - max_qa_value - min_qa_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                TextBox_avgqc.Text = Format((all_qc_value - max_qc_value - min_qc_value) / (calt_all_count - 3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")

                ' Averaged totals use the same × 3 / 10000 scaling as their extreme boxes.
                TextBox_avgp.Text = Format((all_p_value - max_p_value - min_p_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                ' A trimmed raw mean of -200 at ranges 100 and 5 shows -200 × 3 × 500 / 10000 =
                ' -30.
                TextBox_avgq.Text = Format((all_q_value - max_q_value - min_q_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")
                TextBox_avgs.Text = Format((all_s_value - max_s_value - min_s_value) / (calt_all_count - 3) * 3 * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "")

                ' The power factor and frequency boxes in this group show the latest reading,
                ' formatted like the extremes.
                TextBox_avgpf.Text = Format(PF_ALL / 10000.0, "")
                TextBox_avgf.Text = Format(F / 100.0, "")

                ' Reset values for the next window. Each minimum starts high and each maximum
                ' starts low so that the first sample of the window replaces both. A starting
                ' value inside the range of real readings would leave a stale extreme, which the
                ' trimmed average would then subtract.
                max_ia_value = 0
                ' &H7FFF is 32767. Voltage and current maxima start at 0, so these channels expect
                ' non-negative raw readings.
                min_ia_value = &H7FFF
                avg_ia_value = 0
                all_ia_value = 0
                ' Phase B restarts with the same values as phases A and C, so its extremes also
                ' begin again with each window.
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
                ' Active and reactive power can be negative, so their maxima start at -32767
                ' rather than 0.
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
                ' Totals start at ten times the per-phase limit, 327670, which leaves room for raw
                ' totals above 32767.
                max_p_value = -327670
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                ' min_q_value returns to 32767 here, which matches its value in Load, while
                ' min_p_value and min_s_value return to 327670.
                min_q_value = &H7FFF
                avg_q_value = 0
                all_q_value = 0
                ' max_s_value restarts at 0, as in Load, so only positive S totals can become the
                ' maximum.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0
                ' Raw power factor is in ten-thousandths, so ±20000 lies outside any factor
                ' between -1 and 1 (±10000 raw).
                max_pf_value = -20000
                ' Load starts these at ±10000 instead. In the first window after Load, a reading
                ' of exactly 10000 therefore cannot become the minimum, but it can in later
                ' windows.
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                max_f_value = 0
                ' 500000 raw is 5000.00 after the /100 frequency scaling.
                min_f_value = 5000 * 100
                avg_f_value = 0
                all_f_value = 0
                calt_count = 0
            End If

        ElseIf flay_receive_static = 1 Then
            ' Mode 1 appends each frame on its own line instead of replacing the box.
            TextBoxRecieve.Text = TextBoxRecieve.Text + str + vbCrLf
        ElseIf flay_receive_static = 2 Then

            ' Harmonic values are in hundredths: raw 1234 shows 12.34. Index 0 is the 2nd
            ' harmonic, so box n takes index n - 2, up to the 31st harmonic at index 29.
            TextBox_har2.Text = Format(har_value_array(0) / 100.0, "0.00")
            ' Harmonic registers are decoded unsigned, so the largest value any box can show is
            ' 65535 / 100 = 655.35.
            TextBox_har3.Text = Format(har_value_array(1) / 100.0, "0.00")
            TextBox_har4.Text = Format(har_value_array(2) / 100.0, "0.00")
            TextBox_har5.Text = Format(har_value_array(3) / 100.0, "0.00")
            TextBox_har6.Text = Format(har_value_array(4) / 100.0, "0.00")
            TextBox_har7.Text = Format(har_value_array(5) / 100.0, "0.00")
            TextBox_har8.Text = Format(har_value_array(6) / 100.0, "0.00")
            TextBox_har9.Text = Format(har_value_array(7) / 100.0, "0.00")
            TextBox_har10.Text = Format(har_value_array(8) / 100.0, "0.00")
            TextBox_har11.Text = Format(har_value_array(9) / 100.0, "0.00")
            TextBox_har12.Text = Format(har_value_array(10) / 100.0, "0.00")
            TextBox_har13.Text = Format(har_value_array(11) / 100.0, "0.00")
            TextBox_har14.Text = Format(har_value_array(12) / 100.0, "0.00")
            TextBox_har15.Text = Format(har_value_array(13) / 100.0, "0.00")
            TextBox_har16.Text = Format(har_value_array(14) / 100.0, "0.00")
            TextBox_har17.Text = Format(har_value_array(15) / 100.0, "0.00")
            TextBox_har18.Text = Format(har_value_array(16) / 100.0, "0.00")
            TextBox_har19.Text = Format(har_value_array(17) / 100.0, "0.00")
            TextBox_har20.Text = Format(har_value_array(18) / 100.0, "0.00")
            TextBox_har21.Text = Format(har_value_array(19) / 100.0, "0.00")
            TextBox_har22.Text = Format(har_value_array(20) / 100.0, "0.00")
            TextBox_har23.Text = Format(har_value_array(21) / 100.0, "0.00")
            TextBox_har24.Text = Format(har_value_array(22) / 100.0, "0.00")
            TextBox_har25.Text = Format(har_value_array(23) / 100.0, "0.00")
            TextBox_har26.Text = Format(har_value_array(24) / 100.0, "0.00")
            TextBox_har27.Text = Format(har_value_array(25) / 100.0, "0.00")
            TextBox_har28.Text = Format(har_value_array(26) / 100.0, "0.00")
            TextBox_har29.Text = Format(har_value_array(27) / 100.0, "0.00")
            TextBox_har30.Text = Format(har_value_array(28) / 100.0, "0.00")
            ' har_value_array(29) comes from frame bytes 61 and 62, the 30th of the 33 registers
            ' read.
            TextBox_har31.Text = Format(har_value_array(29) / 100.0, "0.00")

            ' Indices 30 to 32 follow the 31st harmonic and feed the odd, even and aii boxes, with
            ' the same /100 scaling.
            TextBox_harodd.Text = Format(har_value_array(30) / 100.0, "0.00")
            ' Index 31 comes from bytes 65 and 66, and index 32 from bytes 67 and 68, the last
            ' data bytes before the CRC.
            TextBox_hareven.Text = Format(har_value_array(31) / 100.0, "0.00")
            TextBox_haraii.Text = Format(har_value_array(32) / 100.0, "0.00")

        ElseIf flay_receive_static = 3 Then

            ' Mode 3 uses the same range scaling and decimal tiers as the live voltages in mode 0.
            If Val(TextBox_vrange.Text) < 10 Then
                ' fu_array is decoded unsigned, so raw 10000 at range 5 shows 5.0000, the same as
                ' the live voltage box would show for that raw value.
                TextBox_fua.Text = Format(fu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.0000")
                TextBox_fuc.Text = Format(fu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then
                TextBox_fua.Text = Format(fu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.000")
                TextBox_fuc.Text = Format(fu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                TextBox_fua.Text = Format(fu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.00")
                TextBox_fuc.Text = Format(fu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                TextBox_fua.Text = Format(fu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.0")
                TextBox_fuc.Text = Format(fu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.0")
            Else
                TextBox_fua.Text = Format(fu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0")
                TextBox_fuc.Text = Format(fu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0")

            End If

            ' fi_array is also decoded unsigned and uses the live current's scaling: raw 5000 at
            ' range 5 shows 2.5000.
            If Val(TextBox_irange.Text) < 10 Then
                TextBox_fia.Text = Format(fi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fic.Text = Format(fi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
            ElseIf Val(TextBox_irange.Text) < 100 Then
                TextBox_fia.Text = Format(fi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fic.Text = Format(fi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_irange.Text) < 1000 Then
                TextBox_fia.Text = Format(fi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fic.Text = Format(fi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_irange.Text) < 10000 Then
                TextBox_fia.Text = Format(fi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fic.Text = Format(fi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.0")
            Else
                TextBox_fia.Text = Format(fi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fic.Text = Format(fi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0")

            End If

            ' In this mode every power value divides by 10000, totals included, and index 3 holds
            ' the total alongside phases 0 and 2. Raw 5000 at ranges 220 and 5 shows 550.
            If Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3 Then
                ' In the lowest tier, raw 10000 at ranges 1 and 2 shows 2.0000 in the phase boxes
                ' and in the total box alike.
                TextBox_fpa.Text = Format(fp_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fpc.Text = Format(fp_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fp.Text = Format(fp_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")

                TextBox_fqa.Text = Format(fq_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fqc.Text = Format(fq_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fq.Text = Format(fq_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")

                ' fs_array is not sign-converted, unlike fp and fq, so raw 60000 stays positive:
                ' at product 2 it shows 12.0000.
                TextBox_fsa.Text = Format(fs_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fsc.Text = Format(fs_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_fs.Text = Format(fs_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0000")

            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 30 Then
                ' Raw 10000 at product 25 shows 25.000.
                TextBox_fpa.Text = Format(fp_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fpc.Text = Format(fp_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fp.Text = Format(fp_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")

                TextBox_fqa.Text = Format(fq_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fqc.Text = Format(fq_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fq.Text = Format(fq_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")

                TextBox_fsa.Text = Format(fs_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fsc.Text = Format(fs_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_fs.Text = Format(fs_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 300 Then
                ' Unlike mode 0, this tier keeps the 10000 divisor. Raw 1000 at product 30 shows
                ' 3.00 here but 30.00 in the mode-0 per-phase box.
                TextBox_fpa.Text = Format(fp_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fpc.Text = Format(fp_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fp.Text = Format(fp_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")

                TextBox_fqa.Text = Format(fq_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fqc.Text = Format(fq_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fq.Text = Format(fq_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")

                TextBox_fsa.Text = Format(fs_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fsc.Text = Format(fs_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_fs.Text = Format(fs_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) < 3000 Then
                ' Raw 1000 at product 1100 shows 110.0.
                TextBox_fpa.Text = Format(fp_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fpc.Text = Format(fp_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fp.Text = Format(fp_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")

                TextBox_fqa.Text = Format(fq_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fqc.Text = Format(fq_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fq.Text = Format(fq_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")

                TextBox_fsa.Text = Format(fs_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fsc.Text = Format(fs_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_fs.Text = Format(fs_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0.0")

            Else
                ' Raw 1000 at product 3800 shows 380.
                TextBox_fpa.Text = Format(fp_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fpc.Text = Format(fp_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fp.Text = Format(fp_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")

                TextBox_fqa.Text = Format(fq_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fqc.Text = Format(fq_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fq.Text = Format(fq_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")

                TextBox_fsa.Text = Format(fs_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fsc.Text = Format(fs_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_fs.Text = Format(fs_array(3) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 10000.0, "0")


            End If
            ' Index 3 is the total power factor, raw in ten-thousandths like PF_ALL.
            TextBox_fpfa.Text = Format(fpf_array(0) / 10000.0, "0.000")
            ' fpf_array is sign-converted by the decoder, so raw bytes giving 60536 arrive as
            ' -5000 and show -0.500.
            TextBox_fpfc.Text = Format(fpf_array(2) / 10000.0, "0.000")

            ' The decoder reads index 3 from the register right after the two per-phase ones, and
            ' the same three-decimal format is applied to it.
            TextBox_fpf.Text = Format(fpf_array(3) / 10000.0, "0.000")



            ' hu_array and hi_array use the same range scaling and decimal tiers as fu_array and
            ' fi_array above.
            If Val(TextBox_vrange.Text) < 10 Then
                ' hu_array is not sign-converted: raw 500 at range 220 shows 11.00.
                TextBox_hua.Text = Format(hu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.0000")
                TextBox_huc.Text = Format(hu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.0000")
            ElseIf Val(TextBox_vrange.Text) < 100 Then
                TextBox_hua.Text = Format(hu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.000")
                TextBox_huc.Text = Format(hu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_vrange.Text) < 1000 Then
                TextBox_hua.Text = Format(hu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.00")
                TextBox_huc.Text = Format(hu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_vrange.Text) < 10000 Then
                TextBox_hua.Text = Format(hu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0.0")
                TextBox_huc.Text = Format(hu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0.0")
            Else
                TextBox_hua.Text = Format(hu_array(0) * Val(TextBox_vrange.Text) / 10000.0, "0")
                TextBox_huc.Text = Format(hu_array(2) * Val(TextBox_vrange.Text) / 10000.0, "0")
            End If

            ' hi_array likewise stays unsigned: raw 300 at range 5 shows 0.1500.
            If Val(TextBox_irange.Text) < 10 Then
                TextBox_hia.Text = Format(hi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
                TextBox_hic.Text = Format(hi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.0000")
            ElseIf Val(TextBox_irange.Text) < 100 Then
                TextBox_hia.Text = Format(hi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.000")
                TextBox_hic.Text = Format(hi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.000")
            ElseIf Val(TextBox_irange.Text) < 1000 Then
                TextBox_hia.Text = Format(hi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.00")
                TextBox_hic.Text = Format(hi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.00")
            ElseIf Val(TextBox_irange.Text) < 10000 Then
                TextBox_hia.Text = Format(hi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0.0")
                TextBox_hic.Text = Format(hi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0.0")
            Else
                TextBox_hia.Text = Format(hi_array(0) * Val(TextBox_irange.Text) / 10000.0, "0")
                TextBox_hic.Text = Format(hi_array(2) * Val(TextBox_irange.Text) / 10000.0, "0")
            End If
        End If
    End Sub
End Class
