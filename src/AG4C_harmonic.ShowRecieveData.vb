Imports System.IO.Ports
Partial Public Class AG4C_harmonic
    Inherits Form



    ''' <summary>
    ''' Displays values already decoded into the shared fields, choosing the view from
    ''' flay_receive_static; str itself is only shown as text. It sets control properties directly,
    ''' so it has to run on the UI thread. A SerialPort DataReceived handler must marshal to it, for
    ''' example with Invoke, rather than call it.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' Mode 0 is the main measurement frame. Each mode block ends in Return, so one call
        ' updates only one view. Values other than 0 to 3 leave the form unchanged.
        If (flay_receive_static = 0) Then
            ' The box is overwritten with this frame's text alone, so any lines that mode-1 calls
            ' appended since the last mode-0 frame are dropped here.
            TextBoxRecieve.Text = str
            ' Counts mode-0 frames only; the other modes leave it unchanged.
            receive_data_count = receive_data_count + 1
            ' The counter is incremented before it is shown, so the first mode-0 frame displays 1.
            ' The numeric value is converted to text when it is assigned to the box.
            TextBox_receive_count.Text = receive_data_count
            ' The log is written only while the tab at index 4 is selected and flay_receive_arer
            ' is 55. Time fields are not zero-padded, so 09:05:03 prints as 9:5:3.
            If (TabControl1.SelectedIndex = 4) And (flay_receive_arer = 55) Then
                ' The logged count is the already incremented value, so it matches the counter
                ' box: the first logged frame reads 第1 次. The log gains one line per qualifying
                ' frame, and this method never clears it.
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If
            ' Raw voltage is full scale at 10000: shown value = raw * vrange / 10000. For example,
            ' raw 5000 with vrange 220 gives 110.00. The decimals shrink as the range grows: 4
            ' below 10, then 3, 2 and 1, and none from 10000 up. This keeps about five significant
            ' digits. Val parses only the leading number and always uses '.' as the decimal
            ' separator. Text with no number gives 0, which falls into the first branch and shows
            ' every voltage as 0.
            If (Val(TextBox_vrange.Text) < 10.0) Then
                ' A range of exactly 10 is not below 10, so it takes the three-decimal branch. A
                ' range of 5 with raw 10000 shows 5.0000 here. A negative range parsed by Val also
                ' lands in this branch.
                TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0#, "0.0000")
                ' Phases B and C read V_array indices 1 and 2. All three phases use the same range
                ' and format, so their boxes always show the same number of decimals.
                TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0#, "0.0000")
                TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0#, "0.0000")

            Else
                ' A range of 50 with raw 2000 gives 2000 * 50 / 10000 = 10.000.
                If (Val(TextBox_vrange.Text) < 100.0) Then
                    TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0#, "0.000")
                    TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0#, "0.000")
                    TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0#, "0.000")

                Else
                    ' A range of 380 with raw 10000 shows the full-scale reading 380.00.
                    If (Val(TextBox_vrange.Text) < 1000.0) Then
                        TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0#, "0.00")
                        TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0#, "0.00")
                        TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0#, "0.00")

                    Else
                        ' A range of 1000 with raw 7500 gives 750.0.
                        If (Val(TextBox_vrange.Text) < 10000.0) Then
                            TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0#, "0.0")
                            TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0#, "0.0")
                            TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0#, "0.0")

                        Else
                            ' A range of 20000 with raw 5000 gives 10000, rounded to a whole
                            ' number.
                            TextBox_VA.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0#, "0")
                            TextBox_VB.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0#, "0")
                            TextBox_VC.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0#, "0")

                        End If
                    End If
                End If
            End If
            ' Currents use the same full scale of 10000 and the same decimal steps, driven by
            ' irange instead of vrange.
            If (Val(TextBox_irange.Text) < 10.0) Then
                ' An irange of 5 with raw 4000 gives 2.0000. The phases read I_array indices 0, 1
                ' and 2 in the same order as the voltages.
                TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0#, "0.0000")
                TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0#, "0.0000")
                TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0#, "0.0000")

            Else
                ' An irange of exactly 10 is not below 10 and lands here with three decimals. For
                ' example, 50 with raw 10000 shows 50.000.
                If (Val(TextBox_irange.Text) < 100.0) Then
                    TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0#, "0.000")
                    TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0#, "0.000")
                    TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0#, "0.000")

                Else
                    If (Val(TextBox_irange.Text) < 1000.0) Then
                        ' An irange of 200 with raw 2500 gives 50.00.
                        TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0#, "0.00")
                        TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0#, "0.00")
                        TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0#, "0.00")

                    Else
                        If (Val(TextBox_irange.Text) < 10000.0) Then
                            ' An irange of 1000 with raw 12345 gives 1234.5. Nothing clamps the
                            ' raw value, so a reading above 10000 shows above the range.
                            TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0#, "0.0")
                            TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0#, "0.0")
                            TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0#, "0.0")

                        Else
                            ' Any irange of 10000 or more drops the decimals. For example, 10000
                            ' with raw 3 shows 3.
                            TextBox_IA.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0#, "0")
                            TextBox_IB.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0#, "0")
                            TextBox_IC.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0#, "0")

                        End If
                    End If
                End If
            End If
            If (((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) * 3.0) < 10.0) Then
            Else
                If (((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) * 3.0) < 100.0) Then
                Else
                    If (((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) * 3.0) < 1000.0) Then
                    End If
                End If
            End If
            ' F is in hundredths of a hertz: 5000 shows 50.00.
            TextBox_F.Text = Format(F / 100.0, "0.00")
            ' Powers scale by vrange * irange / 1000. Raw 500 with vrange 220 and irange 5
            ' (product 1100) gives 550. The steps go on the product without the factor 3: 4
            ' decimals below 3, then 3, then 2, and none from 300 up. Both the under-3000 and the
            ' 3000-and-over branches format with no decimals.
            If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 3.0) Then
                ' With vrange 1 and irange 2 (product 2), raw 500 gives 1.0000. P, Q and S for all
                ' phases share this one scale, so all nine boxes carry the same number of
                ' decimals.
                TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
                TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.0000")
            Else
                ' A product of exactly 3 is not below 3 and lands here. For example, vrange 1 and
                ' irange 10 (product 10) with raw 500 gives 5.000.
                If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 30.0) Then
                    TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                    TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.000")
                Else
                    If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 300.0) Then
                        ' vrange 100 and irange 1 (product 100) with raw 1000 gives 100.00. A
                        ' product of exactly 300 is not below 300 and goes on to the next branch.
                        TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                        TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0.00")
                    Else
                        If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 3000.0) Then
                            ' vrange 220 and irange 5 (product 1100) already reach this branch, so
                            ' typical mains ranges show whole numbers.
                            TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                        Else
                            ' vrange 380 and irange 10 (product 3800) with raw 1000 gives 3800.
                            TextBox_PA.Text = Format(P_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_PB.Text = Format(P_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_PC.Text = Format(P_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_QA.Text = Format(Q_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_QB.Text = Format(Q_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_QC.Text = Format(Q_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_SA.Text = Format(S_array(0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_SB.Text = Format(S_array(1) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                            TextBox_SC.Text = Format(S_array(2) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0#, "0")
                        End If
                    End If
                End If
            End If

            ' Temperatures arrive in tenths of a degree: 253 shows 25.3℃. The background follows
            ' the matching error flag, red when nonzero and Wheat when zero.
            TextBox_pt100_1.Text = Format(pt100_value(0) / 10.0, "0.0") + "℃"
            ' The temperature text is written even when flay_err_pt100_1 is set. The flag only
            ' decides the background colour.
            If (flay_err_pt100_1 <> 0) Then
                TextBox_pt100_1.BackColor = Color.Red
            Else
                TextBox_pt100_1.BackColor = Color.Wheat
            End If
            ' The second sensor reads pt100_value index 1 and takes its colour from its own flag.
            ' A negative raw value such as -53 shows -5.3℃.
            TextBox_pt100_2.Text = Format(pt100_value(1) / 10.0, "0.0") + "℃"
            If (flay_err_pt100_2 <> 0) Then
                TextBox_pt100_2.BackColor = Color.Red
            Else
                TextBox_pt100_2.BackColor = Color.Wheat
            End If
            ' Power factor arrives in thousandths: 985 shows 0.985.
            TextBox_PFA.Text = Format(PF_array(0) / 1000.0, "0.000")
            ' Phases B and C read PF_array indices 1 and 2. A negative raw value keeps its sign,
            ' so -500 shows -0.500.
            TextBox_PFB.Text = Format(PF_array(1) / 1000.0, "0.000")
            TextBox_PFC.Text = Format(PF_array(2) / 1000.0, "0.000")
            ' Multiplying by 1.0# makes the expression Double before dividing. Counters are in
            ' thousandths, so 123456 shows 123.456.
            TextBox_UAFKWH.Text = Format((1.0# * UAFKWH) / 1000.0, "0.000")
            ' All six counters share the thousandths scale, so the displayed values can be
            ' compared with each other directly.
            TextBox_UBFKWH.Text = Format((1.0# * UBFKWH) / 1000.0, "0.000")
            TextBox_UCFKWH.Text = Format((1.0# * UCFKWH) / 1000.0, "0.000")
            TextBox_UANKWH.Text = Format((1.0# * UANKWH) / 1000.0, "0.000")
            TextBox_UBNKWH.Text = Format((1.0# * UBNKWH) / 1000.0, "0.000")
            TextBox_UCNKWH.Text = Format((1.0# * UCNKWH) / 1000.0, "0.000")

            ' Each device error flag turns its label red when nonzero and back to black when zero,
            ' so a cleared flag clears the display on the next mode-0 frame.
            If (flay_err_init_addr_fram <> 0) Then
                ' Every label is set on each mode-0 frame. Its colour therefore reflects the flag
                ' from the latest decoded frame, not whether the flag was ever set.
                Label_err_init_addr_fram.ForeColor = Color.Red
            Else
                Label_err_init_addr_fram.ForeColor = Color.Black
            End If
            If (flay_err_init_addr_flash <> 0) Then
                ' The label driven by flay_err_init_addr_flash is Label_err_init_addr_fALSH. The
                ' one driven by flay_err_check_flash below is Label1_err_check_fALSH. Code that
                ' renames these controls must keep both references in step.
                Label_err_init_addr_fALSH.ForeColor = Color.Red
            Else
                Label_err_init_addr_fALSH.ForeColor = Color.Black
            End If
            If (flay_err_check_fram <> 0) Then
                Label_err_check_fram.ForeColor = Color.Red
            Else
                Label_err_check_fram.ForeColor = Color.Black
            End If
            If (flay_err_check_flash <> 0) Then
                Label1_err_check_fALSH.ForeColor = Color.Red
            Else
                Label1_err_check_fALSH.ForeColor = Color.Black
            End If
            If (flay_err_rn7302_1 <> 0) Then
                ' The two RN7302 labels map one to one onto flay_err_rn7302_1 and
                ' flay_err_rn7302_2.
                Label_RN7302_1.ForeColor = Color.Red
            Else
                Label_RN7302_1.ForeColor = Color.Black
            End If
            If (flay_err_rn7302_2 <> 0) Then
                Label_RN7302_2.ForeColor = Color.Red
            Else
                Label_RN7302_2.ForeColor = Color.Black
            End If
            ' calt_count counts mode-0 frames within the current statistics window and is set back
            ' to 0 when the window closes.
            calt_count = calt_count + 1
            ' The call that makes calt_count reach calt_all_count closes the window. Its own
            ' sample is not added to the sums or extremes; it only produces the averages and the
            ' reset. Averages are therefore refreshed once every calt_all_count mode-0 frames. The
            ' sums stay raw, and the range in force when the window closes scales the whole
            ' average.
            If (calt_count < calt_all_count) Then
                ' With calt_all_count at 10, this branch runs on calls 1 to 9 of each window. It
                ' adds the raw phase currents with no range scaling.
                all_ia_value = all_ia_value + I_array(0)
                all_ib_value = all_ib_value + I_array(1)
                all_ic_value = all_ic_value + I_array(2)

                ' Voltages are summed in raw units too, so changing vrange mid-window changes only
                ' the scale applied when the window closes.
                all_va_value = all_va_value + V_array(0)
                all_vb_value = all_vb_value + V_array(1)
                all_vc_value = all_vc_value + V_array(2)

                ' Phase powers are summed raw like current and voltage, and a negative sample
                ' lowers the sum. Scaling by vrange * irange / 1000 waits until the window closes.
                all_pa_value = all_pa_value + P_array(0)
                all_pb_value = all_pb_value + P_array(1)
                all_pc_value = all_pc_value + P_array(2)

                ' Reactive power sums follow the same raw rule as active power.
                all_qa_value = all_qa_value + Q_array(0)
                all_qb_value = all_qb_value + Q_array(1)
                all_qc_value = all_qc_value + Q_array(2)

                ' The three-phase totals are summed raw as well. The factor 3 is applied only when
                ' they are displayed.
                all_p_value = all_p_value + P_ALL
                all_q_value = all_q_value + Q_ALL
                all_s_value = all_s_value + S_ALL

                all_pf_value = all_pf_value + PF_ALL
                all_f_value = all_f_value + F

                ' Extremes are kept and compared in raw units and only scaled for display. The
                ' text box is rewritten only when a new extreme arrives. It keeps its last text
                ' through the window reset until a later sample sets a new extreme.
                If (I_array(0) > max_ia_value) Then
                    ' The comparison is strict, so a sample equal to the current maximum changes
                    ' neither the field nor the text box.
                    max_ia_value = I_array(0)
                    ' The box is scaled with irange as it reads at this sample. If the range box
                    ' is edited later, the shown extreme keeps the old scale while the raw field
                    ' stays as it was.
                    TextBox_maxia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                ' The maximum and minimum are tested independently. On the first sample after a
                ' reset, one reading can therefore replace both seeds, since they lie on opposite
                ' sides of any normal value.
                If (I_array(0) < min_ia_value) Then
                    min_ia_value = I_array(0)
                    TextBox_minia.Text = Format(I_array(0) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                ' Phase B follows the same pattern as phase A, using I_array index 1.
                If (I_array(1) > max_ib_value) Then
                    max_ib_value = I_array(1)
                    TextBox_maxib.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                If (I_array(1) < min_ib_value) Then
                    min_ib_value = I_array(1)
                    TextBox_minib.Text = Format(I_array(1) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                If (I_array(2) > max_ic_value) Then
                    max_ic_value = I_array(2)
                    TextBox_maxic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                If (I_array(2) < min_ic_value) Then
                    min_ic_value = I_array(2)
                    TextBox_minic.Text = Format(I_array(2) * Val(TextBox_irange.Text) / 10000.0, "")
                End If

                ' Voltage extremes are scaled with vrange at the moment they are set. For example,
                ' raw 10000 with vrange 220 shows 220.
                If (V_array(0) > max_va_value) Then
                    max_va_value = V_array(0)
                    TextBox_maxva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If

                If (V_array(0) < min_va_value) Then
                    min_va_value = V_array(0)
                    TextBox_minva.Text = Format(V_array(0) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If

                If (V_array(1) > max_vb_value) Then
                    max_vb_value = V_array(1)
                    TextBox_maxvb.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If

                If (V_array(1) < min_vb_value) Then
                    min_vb_value = V_array(1)
                    TextBox_minvb.Text = Format(V_array(1) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If

                If (V_array(2) > max_vc_value) Then
                    max_vc_value = V_array(2)
                    TextBox_maxvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If

                If (V_array(2) < min_vc_value) Then
                    min_vc_value = V_array(2)
                    TextBox_minvc.Text = Format(V_array(2) * Val(TextBox_vrange.Text) / 10000.0, "")
                End If

                If (P_array(0) > max_pa_value) Then
                    max_pa_value = P_array(0)
                    ' Phase power extremes use the live power scale. Raw 500 with vrange 220 and
                    ' irange 5 shows 550.
                    TextBox_maxpa.Text = Format((P_array(0) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (P_array(0) < min_pa_value) Then
                    min_pa_value = P_array(0)
                    TextBox_minpa.Text = Format((P_array(0) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (P_array(1) > max_pb_value) Then
                    max_pb_value = P_array(1)
                    TextBox_maxpb.Text = Format((P_array(1) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (P_array(1) < min_pb_value) Then
                    min_pb_value = P_array(1)
                    TextBox_minpb.Text = Format((P_array(1) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (P_array(2) > max_pc_value) Then
                    max_pc_value = P_array(2)
                    TextBox_maxpc.Text = Format((P_array(2) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (P_array(2) < min_pc_value) Then
                    min_pc_value = P_array(2)
                    TextBox_minpc.Text = Format((P_array(2) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                ' Reactive power extremes use the same vrange * irange / 1000 scale as active
                ' power.
                If (Q_array(0) > max_qa_value) Then
                    max_qa_value = Q_array(0)
                    TextBox_maxqa.Text = Format((Q_array(0) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_array(0) < min_qa_value) Then
                    min_qa_value = Q_array(0)
                    TextBox_minqa.Text = Format((Q_array(0) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_array(1) > max_qb_value) Then
                    max_qb_value = Q_array(1)
                    TextBox_maxqb.Text = Format((Q_array(1) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_array(1) < min_qb_value) Then
                    min_qb_value = Q_array(1)
                    TextBox_minqb.Text = Format((Q_array(1) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_array(2) > max_qc_value) Then
                    max_qc_value = Q_array(2)
                    TextBox_maxqc.Text = Format((Q_array(2) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_array(2) < min_qc_value) Then
                    min_qc_value = Q_array(2)
                    TextBox_minqc.Text = Format((Q_array(2) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                ' Totals are compared raw, before the factor 3 is applied, so the factor never
                ' changes which sample counts as the extreme.
                If (P_ALL > max_p_value) Then
                    max_p_value = P_ALL
                    ' Totals are shown times 3 with the per-phase scale. P_ALL 500 with vrange 220
                    ' and irange 5 gives 500 * 3 * 1100 / 1000 = 1650.
                    TextBox_maxp.Text = Format(((P_ALL * 3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                ' A negative total scales the same way. P_ALL -100 with vrange 220 and irange 5
                ' shows -100 * 3 * 1100 / 1000 = -330.
                If (P_ALL < min_p_value) Then
                    min_p_value = P_ALL
                    TextBox_minp.Text = Format(((P_ALL * 3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_ALL > max_q_value) Then
                    max_q_value = Q_ALL
                    TextBox_maxq.Text = Format(((Q_ALL * 3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (Q_ALL < min_q_value) Then
                    min_q_value = Q_ALL
                    TextBox_minq.Text = Format(((Q_ALL * 3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                ' Apparent power totals use the same factor 3 and scale as the P and Q totals.
                If (S_ALL > max_s_value) Then
                    max_s_value = S_ALL
                    TextBox_maxs.Text = Format(((S_ALL * 3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (S_ALL < min_s_value) Then
                    min_s_value = S_ALL
                    TextBox_mins.Text = Format(((S_ALL * 3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                End If

                If (PF_ALL > max_pf_value) Then
                    max_pf_value = PF_ALL
                    ' The power-factor extreme boxes divide by 10000, so raw 9850 shows 0.985.
                    TextBox_maxpf.Text = Format(PF_ALL / 10000.0, "")
                End If

                If (PF_ALL < min_pf_value) Then
                    min_pf_value = PF_ALL
                    TextBox_minpf.Text = Format(PF_ALL / 10000.0, "")
                End If

                If (F > max_f_value) Then
                    max_f_value = F
                    ' A raw frequency of 4998 shows 49.98 in the extreme boxes.
                    TextBox_maxf.Text = Format(F / 100.0, "")
                End If

                If (F < min_f_value) Then
                    min_f_value = F
                    TextBox_minf.Text = Format(F / 100.0, "")
                End If
            Else

                ' calt_count is reset here and again at the end of the reset block; either one
                ' alone starts the next window at 0.
                calt_count = 0

                ' Trimmed mean. Samples are summed on the calls where calt_count runs from 1 to
                ' calt_all_count - 1, which gives calt_all_count - 1 samples. Taking out the
                ' largest and smallest leaves calt_all_count - 3. With calt_all_count = 10, 9
                ' samples are summed and 7 averaged. calt_all_count must be greater than 3 for the
                ' divisor to stay positive. The result is scaled like the live current, so a
                ' trimmed raw mean of 5000 with irange 5 shows 2.5.
                TextBox_avgia.Text = Format((((all_ia_value - max_ia_value) - min_ia_value) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000.0, "")
                ' The VB / operator always gives a floating-point result, so the trimmed mean
                ' keeps its fraction even when the sums and the count are whole numbers.
                TextBox_avgib.Text = Format((((all_ib_value - max_ib_value) - min_ib_value) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000.0, "")
                TextBox_avgic.Text = Format((((all_ic_value - max_ic_value) - min_ic_value) / (calt_all_count - 3)) * Val(TextBox_irange.Text) / 10000.0, "")

                ' Nine samples of 5000 sum to 45000. Removing max 5000 and min 5000 leaves 35000,
                ' and 35000 / 7 = 5000, which with vrange 220 shows 110.
                TextBox_avgva.Text = Format((((all_va_value - max_va_value) - min_va_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / 10000.0, "")
                TextBox_avgvb.Text = Format((((all_vb_value - max_vb_value) - min_vb_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / 10000.0, "")
                TextBox_avgvc.Text = Format((((all_vc_value - max_vc_value) - min_vc_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text) / 10000.0, "")

                ' A trimmed raw mean of 500 with vrange 220 and irange 5 shows 550, the same scale
                ' as the live phase power boxes.
                TextBox_avgpa.Text = Format(((((all_pa_value - max_pa_value) - min_pa_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                TextBox_avgpb.Text = Format(((((all_pb_value - max_pb_value) - min_pb_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                TextBox_avgpc.Text = Format(((((all_pc_value - max_pc_value) - min_pc_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")

                ' Reactive averages trim and scale exactly like the active power averages.
                TextBox_avgqa.Text = Format(((((all_qa_value - max_qa_value) - min_qa_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                TextBox_avgqb.Text = Format(((((all_qb_value - max_qb_value) - min_qb_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")
                TextBox_avgqc.Text = Format(((((all_qc_value - max_qc_value) - min_qc_value) / (calt_all_count - 3)) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text) / 1000.0, "")

                ' The same factor of 3 and vrange * irange / 1000 scale apply to the trimmed
                ' totals, so they line up with the max and min total boxes.
                TextBox_avgp.Text = Format((((all_p_value - max_p_value) - min_p_value) / (calt_all_count - 3) * 3.0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "")
                TextBox_avgq.Text = Format((((all_q_value - max_q_value) - min_q_value) / (calt_all_count - 3) * 3.0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "")
                TextBox_avgs.Text = Format((((all_s_value - max_s_value) - min_s_value) / (calt_all_count - 3) * 3.0) * Val(TextBox_vrange.Text) * Val(TextBox_irange.Text) / 1000.0, "")

                ' These two boxes take the current sample's PF_ALL and F, not a figure from the
                ' accumulated sums.
                TextBox_avgpf.Text = Format(PF_ALL / 1000.0, "")
                TextBox_avgf.Text = Format(F / 100.0, "")

                ' Current and voltage seed max at 0 and min at 32767, so a raw reading from 0 to
                ' 32767 replaces both seeds on the first sample of the window.
                max_ia_value = 0
                ' The minimum is reset together with the sum and the maximum. The trimmed mean
                ' subtracts both extremes from the same window's sum, so extremes carried over
                ' from an earlier window would skew it.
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

                ' Signed quantities start max at -32767 and min at 32767, so the first sample of
                ' the new window replaces both. A raw value that never gets past a seed leaves the
                ' seed in place, and that seed is then subtracted in the trimmed average instead
                ' of a real sample.
                max_pa_value = -32767
                ' A first raw phase power of -200 in the new window is above -32767 and below
                ' 32767, so it replaces both seeds.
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

                ' Three-phase totals use seeds ten times wider, -327670 and 327670, because the
                ' totals are summed over phases.
                max_p_value = -327670
                ' Sum, maximum and minimum of each total are all reset here, so the next call
                ' starts accumulating a fresh window.
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0

                ' The reactive total maximum uses the same wide negative seed as the active total.
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0

                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0


                ' Power factor seeds at -20000 and 20000, frequency min at 500000; both must lie
                ' outside the raw range for the first sample to replace them.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0

                ' Frequency has no negative seed. Its maximum starts at 0, like current and
                ' voltage.
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0

                calt_count = 0
            End If

            ' Returning here means the mode 1 to 3 checks below are not evaluated for this frame.
            Return

        End If

        ' Mode 1 only appends the raw text with a line break; no measurement boxes change. The box
        ' text grows on every mode-1 call and is replaced by the next mode-0 frame.
        If (flay_receive_static = 1) Then
            ' Unlike mode 0, this mode counts nothing, writes no log line and leaves the
            ' statistics window untouched.
            TextBoxRecieve.Text = (TextBoxRecieve.Text + str) + vbCrLf
            Return

        End If
        ' Mode 2 writes only the harmonic boxes. The measurement boxes, counters, log and
        ' statistics keep their previous content.
        If (flay_receive_static = 2) Then
            ' Harmonic values are in hundredths: 1234 shows 12.34. TextBox_haraii takes index 0,
            ' and TextBox_harN for N from 2 to 21 takes index N - 1.
            TextBox_haraii.Text = Format(har_value_array(0) / 100.0, "0.00")
            TextBox_har2.Text = Format(har_value_array(1) / 100.0, "0.00")
            TextBox_har3.Text = Format(har_value_array(2) / 100.0, "0.00")
            TextBox_har4.Text = Format(har_value_array(3) / 100.0, "0.00")
            TextBox_har5.Text = Format(har_value_array(4) / 100.0, "0.00")
            TextBox_har6.Text = Format(har_value_array(5) / 100.0, "0.00")
            TextBox_har7.Text = Format(har_value_array(6) / 100.0, "0.00")
            TextBox_har8.Text = Format(har_value_array(7) / 100.0, "0.00")
            TextBox_har9.Text = Format(har_value_array(8) / 100.0, "0.00")
            TextBox_har10.Text = Format(har_value_array(9) / 100.0, "0.00")
            TextBox_har11.Text = Format(har_value_array(10) / 100.0, "0.00")
            TextBox_har12.Text = Format(har_value_array(11) / 100.0, "0.00")
            TextBox_har13.Text = Format(har_value_array(12) / 100.0, "0.00")
            TextBox_har14.Text = Format(har_value_array(13) / 100.0, "0.00")
            TextBox_har15.Text = Format(har_value_array(14) / 100.0, "0.00")
            TextBox_har16.Text = Format(har_value_array(15) / 100.0, "0.00")
            TextBox_har17.Text = Format(har_value_array(16) / 100.0, "0.00")
            TextBox_har18.Text = Format(har_value_array(17) / 100.0, "0.00")
            TextBox_har19.Text = Format(har_value_array(18) / 100.0, "0.00")
            TextBox_har20.Text = Format(har_value_array(19) / 100.0, "0.00")
            TextBox_har21.Text = Format(har_value_array(20) / 100.0, "0.00")
            ' TextBox_har22 follows the same mapping and takes index 21, so slots 0 to 21 are
            ' read. har_value_array needs at least 22 elements, or this line throws.
            TextBox_har22.Text = Format(har_value_array(21) / 100.0, "0.00")

            Return

        End If

        ' Mode 3 shows the second set, indices 3 to 5 of each array plus F2. It uses the same
        ' scales and decimal steps as mode 0. It keeps no statistics, writes no log line and does
        ' not change the error labels.
        If (flay_receive_static = 3) Then
            ' vrange 220 with a raw V_array(3) of 10000 shows 220.00 in TextBox_VA2. Phases B and
            ' C use indices 4 and 5.
            If (Val(TextBox_vrange.Text) < 10.0) Then
                TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000.0#, "0.0000")
                TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000.0#, "0.0000")
                TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000.0#, "0.0000")

            Else
                If (Val(TextBox_vrange.Text) < 100.0) Then
                    TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000.0#, "0.000")
                    TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000.0#, "0.000")
                    TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000.0#, "0.000")

                Else
                    If (Val(TextBox_vrange.Text) < 1000.0) Then
                        TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000.0#, "0.00")
                        TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000.0#, "0.00")
                        TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000.0#, "0.00")

                    Else
                        If (Val(TextBox_vrange.Text) < 10000.0) Then
                            TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000.0#, "0.0")
                            TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000.0#, "0.0")
                            TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000.0#, "0.0")

                        Else
                            TextBox_VA2.Text = Format(V_array(3) * Val(TextBox_vrange.Text) / 10000.0#, "0")
                            TextBox_VB2.Text = Format(V_array(4) * Val(TextBox_vrange.Text) / 10000.0#, "0")
                            TextBox_VC2.Text = Format(V_array(5) * Val(TextBox_vrange.Text) / 10000.0#, "0")

                        End If
                    End If
                End If
            End If
            ' Second-set currents use the same full scale of 10000 and decimal steps as the first
            ' set.
            If (Val(TextBox_irange.Text) < 10.0) Then
                ' irange 5 with a raw I_array(3) of 4000 shows 2.0000 in TextBox_IA2.
                TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000.0#, "0.0000")
                TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000.0#, "0.0000")
                TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000.0#, "0.0000")

            Else
                If (Val(TextBox_irange.Text) < 100.0) Then
                    TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000.0#, "0.000")
                    TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000.0#, "0.000")
                    TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000.0#, "0.000")

                Else
                    If (Val(TextBox_irange.Text) < 1000.0) Then
                        TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000.0#, "0.00")
                        TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000.0#, "0.00")
                        TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000.0#, "0.00")

                    Else
                        If (Val(TextBox_irange.Text) < 10000.0) Then
                            TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000.0#, "0.0")
                            TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000.0#, "0.0")
                            TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000.0#, "0.0")

                        Else
                            TextBox_IA2.Text = Format(I_array(3) * Val(TextBox_irange.Text) / 10000.0#, "0")
                            TextBox_IB2.Text = Format(I_array(4) * Val(TextBox_irange.Text) / 10000.0#, "0")
                            TextBox_IC2.Text = Format(I_array(5) * Val(TextBox_irange.Text) / 10000.0#, "0")

                        End If
                    End If
                End If
            End If

            If (((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) * 3.0) < 10.0) Then
            Else
                If (((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) * 3.0) < 100.0) Then
                Else
                    If (((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) * 3.0) < 1000.0) Then
                    End If
                End If
            End If
            ' F2 is in hundredths like F, so 5002 shows 50.02.
            TextBox_F2.Text = Format(F2 / 100.0, "0.00")
            ' Second-set powers use the same vrange * irange / 1000 scale and product thresholds
            ' as the first set.
            If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 3.0) Then
                ' The extra parentheses do not change the value. vrange 1 and irange 2 (product 2)
                ' with a raw P_array(3) of 500 still gives 1.0000.
                TextBox_PA2.Text = Format(((P_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_PB2.Text = Format(((P_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_PC2.Text = Format(((P_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_QA2.Text = Format(((Q_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_QB2.Text = Format(((Q_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_QC2.Text = Format(((Q_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_SA2.Text = Format(((S_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_SB2.Text = Format(((S_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")
                TextBox_SC2.Text = Format(((S_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.0000")

            Else
                If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 30.0) Then
                    TextBox_PA2.Text = Format(((P_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_PB2.Text = Format(((P_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_PC2.Text = Format(((P_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_QA2.Text = Format(((Q_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_QB2.Text = Format(((Q_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_QC2.Text = Format(((Q_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_SA2.Text = Format(((S_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_SB2.Text = Format(((S_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                    TextBox_SC2.Text = Format(((S_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.000")
                Else
                    If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 300.0) Then
                        TextBox_PA2.Text = Format(((P_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_PB2.Text = Format(((P_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_PC2.Text = Format(((P_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_QA2.Text = Format(((Q_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_QB2.Text = Format(((Q_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_QC2.Text = Format(((Q_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_SA2.Text = Format(((S_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_SB2.Text = Format(((S_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                        TextBox_SC2.Text = Format(((S_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0.00")
                    Else
                        If ((Val(TextBox_vrange.Text) * Val(TextBox_irange.Text)) < 3000.0) Then
                            TextBox_PA2.Text = Format(((P_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_PB2.Text = Format(((P_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_PC2.Text = Format(((P_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_QA2.Text = Format(((Q_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_QB2.Text = Format(((Q_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_QC2.Text = Format(((Q_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_SA2.Text = Format(((S_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_SB2.Text = Format(((S_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_SC2.Text = Format(((S_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                        Else
                            ' Products of 3000 and above show whole numbers here, as in mode 0.
                            TextBox_PA2.Text = Format(((P_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_PB2.Text = Format(((P_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_PC2.Text = Format(((P_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_QA2.Text = Format(((Q_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_QB2.Text = Format(((Q_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_QC2.Text = Format(((Q_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_SA2.Text = Format(((S_array(3) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_SB2.Text = Format(((S_array(4) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                            TextBox_SC2.Text = Format(((S_array(5) * Val(TextBox_vrange.Text)) * Val(TextBox_irange.Text)) / 1000.0, "0")
                        End If
                    End If
                End If
            End If

            ' Same tenths-of-a-degree scale as mode 0, but these boxes get no error colouring.
            TextBox_PT100_11.Text = Format(pt100_value(0) / 10.0, "0.0") + "℃"
            TextBox_PT100_22.Text = Format(pt100_value(1) / 10.0, "0.0") + "℃"
            ' Second-set power factors read PF_array indices 3 to 5 in thousandths, so 985 shows
            ' 0.985.
            TextBox_PFA2.Text = Format(PF_array(3) / 1000.0, "0.000")
            TextBox_PFB2.Text = Format(PF_array(4) / 1000.0, "0.000")
            TextBox_PFC2.Text = Format(PF_array(5) / 1000.0, "0.000")
            ' Second-set energy counters are in thousandths as well, made Double by the 1.0#
            ' factor before dividing.
            TextBox_UA2FKWH.Text = Format((1.0# * UA2FKWH) / 1000.0, "0.000")
            TextBox_UB2FKWH.Text = Format((1.0# * UB2FKWH) / 1000.0, "0.000")
            TextBox_UC2FKWH.Text = Format((1.0# * UC2FKWH) / 1000.0, "0.000")
            TextBox_UA2NKWH.Text = Format((1.0# * UA2NKWH) / 1000.0, "0.000")
            TextBox_UB2NKWH.Text = Format((1.0# * UB2NKWH) / 1000.0, "0.000")
            TextBox_UC2NKWH.Text = Format((1.0# * UC2NKWH) / 1000.0, "0.000")

            ' Mode 3 ends here. Any flay_receive_static value other than 0 to 3 reaches End Sub
            ' without changing a control.
            Return

        End If

    End Sub
End Class
