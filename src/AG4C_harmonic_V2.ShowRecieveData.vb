Imports System.IO.Ports  '无论上面是打开过 set所以必须加上， ReadExisting() 函数必须用到它
Imports System.IO.File

Partial Public Class AG4C_harmonic_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one received frame on the form. It writes controls directly, so it must run on the UI
    ''' thread. The numeric readings come from the class fields (V_array, I_array and so on), not
    ''' from str; str is only shown as text.
    ''' </summary>
    Private Sub ShowRecieveData(ByVal str As String)
        ' flay_receive_static selects what a frame updates: 0 is the first phase set plus
        ' statistics, 1 appends raw text, 2 is harmonics, 3 is the second phase set. Any other
        ' value leaves the form unchanged.
        If flay_receive_static = 0 Then
            ' In mode 0 the box is overwritten with the newest frame text, so it holds one frame
            ' at a time. Mode 1 below appends to the same box instead.
            Me.TextBoxRecieve.Text = str
            ' receive_data_count counts only mode 0 frames; the other modes leave it unchanged.
            receive_data_count += 1
            ' The counter is shown after the increment, so the first mode 0 frame reads 1. The
            ' number becomes text through implicit conversion when it is assigned to Text.
            Me.TextBox_receive_count.Text = receive_data_count
            ' The log only grows while tab index 4 is selected and flay_receive_arer is 55; frames
            ' received at other times are never added to it. Time fields are not zero-padded, so
            ' 09:05:03 prints as 9:5:3.
            If (TabControl1.SelectedIndex = 4) And (flay_receive_arer = 55) Then
                ' Each log line is 接收:第N 次, then the time and the frame text. N is the same value
                ' just written to TextBox_receive_count, so log entries and the counter agree. New
                ' lines go at the end, so the oldest frame stays at the top of the box.
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbNewLine
            End If


            '===============================================================
            '从线程里面改变，界面显示不改，必须返回事先定义好的主线程再改:上面已经改过来了！！！！！！！！！
            If Val(Me.TextBox_vrange.Text) < 10 Then
                ' Raw voltage is scaled by the range in TextBox_vrange over 10000, so raw 10000
                ' reads as the full range: raw 5000 at range 220 gives 110.00. The branches pick
                ' fewer decimals as the range grows, so a full-scale reading keeps five
                ' significant digits: 5.0000 at range 5, 220.00 at range 220. Val reads only a
                ' leading number ("220V" gives 220), and empty or non-numeric text gives 0, so
                ' every reading then shows 0.0000.
                Me.TextBox_VA.Text = Format(V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                ' Phases B and C repeat the phase A formula with indices 1 and 2. All three
                ' re-read TextBox_vrange, but this runs on the UI thread, so the text cannot
                ' change between the three reads and they share one range.
                Me.TextBox_VB.Text = Format(V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                ' Index 2 is the last of the first set. Mode 3 below reads indices 3 to 5 of the
                ' same V_array, so the array carries both sets side by side.
                Me.TextBox_VC.Text = Format(V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf Val(Me.TextBox_vrange.Text) < 100 Then
                ' Ranges from 10 up to just below 100 get three decimals. Range 50 with raw 10000
                ' shows 50.000, and raw 3000 shows 15.000.
                Me.TextBox_VA.Text = Format(V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                ' All three boxes in a branch share one format, so the phases always show the same
                ' number of decimals.
                Me.TextBox_VB.Text = Format(V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VC.Text = Format(V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
            ElseIf Val(Me.TextBox_vrange.Text) < 1000 Then
                ' Ranges from 100 up to just below 1000 get two decimals. Range 380 with raw 5789
                ' gives 219.982, which rounds to 219.98.
                Me.TextBox_VA.Text = Format(V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VB.Text = Format(V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VC.Text = Format(V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
            ElseIf Val(Me.TextBox_vrange.Text) < 10000 Then
                ' From 1000 up to just below 10000, one decimal is kept. Range 1000 with raw 4567
                ' gives 456.7.
                Me.TextBox_VA.Text = Format(V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VB.Text = Format(V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VC.Text = Format(V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' At 10000 and above, no decimals remain. Range 20000 with raw 12345 gives 24690
                ' exactly, and any fraction is rounded away.
                Me.TextBox_VA.Text = Format(V_array(0) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VB.Text = Format(V_array(1) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VC.Text = Format(V_array(2) * Val(Me.TextBox_vrange.Text) / 10000, "0")
            End If

            ' Current follows the same scheme with TextBox_irange: raw 10000 equals the range,
            ' e.g. raw 2000 at range 5 shows 1.0000.
            If Val(Me.TextBox_irange.Text) < 10 Then
                ' A current range below 10, such as 5 or 1, keeps four decimals. For example,
                ' irange 1 with raw 1234 shows 0.1234.
                Me.TextBox_IA.Text = Format(I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                ' Phase B current reads index 1 and phase C reads index 2, matching the voltage
                ' boxes above.
                Me.TextBox_IB.Text = Format(I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IC.Text = Format(I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(Me.TextBox_irange.Text) < 100 Then
                ' irange from 10 to just below 100 gives three decimals. irange 20 with raw 5000
                ' shows 10.000.
                Me.TextBox_IA.Text = Format(I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IB.Text = Format(I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IC.Text = Format(I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(Me.TextBox_irange.Text) < 1000 Then
                ' irange from 100 up to just below 1000 gives two decimals. irange 200 with raw
                ' 2500 shows 50.00.
                Me.TextBox_IA.Text = Format(I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IB.Text = Format(I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IC.Text = Format(I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(Me.TextBox_irange.Text) < 10000 Then
                ' irange from 1000 up to just below 10000 gives one decimal. irange 1500 with raw
                ' 10000 shows 1500.0.
                Me.TextBox_IA.Text = Format(I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IB.Text = Format(I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IC.Text = Format(I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
            Else
                ' irange of 10000 or more drops the decimals entirely, so the shown current is
                ' rounded to a whole number.
                Me.TextBox_IA.Text = Format(I_array(0) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IB.Text = Format(I_array(1) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IC.Text = Format(I_array(2) * Val(Me.TextBox_irange.Text) / 10000, "0")
            End If

            ' Frequency arrives in hundredths, so raw 5000 shows 50.00.
            Me.TextBox_F.Text = Format(F / 100, "0.00")


            ' Power is raw × vrange × irange / 1000, and the decimals are picked from the product
            ' vrange × irange. Example: vrange 220 and irange 5 give 1100, so raw 1000 shows 1100
            ' with no decimals. Any product of 300 or more shows whole numbers.
            If Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 3 Then
                ' A product under 3, for example vrange 1 and irange 1, gives four decimals: raw
                ' 1000 shows 1.0000 and raw 250 shows 0.2500. The decimals come from the product,
                ' so power can show a different decimal count than the voltage and current boxes
                ' beside it.
                Me.TextBox_PA.Text = Format(P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_PB.Text = Format(P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_PC.Text = Format(P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                ' Reactive power Q and apparent power S use the same formula as active power: raw
                ' times the range product, over 1000. So all nine boxes in a branch share one
                ' scale and one decimal count.
                Me.TextBox_QA.Text = Format(Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_QB.Text = Format(Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_QC.Text = Format(Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_SA.Text = Format(S_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_SB.Text = Format(S_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_SC.Text = Format(S_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
            ElseIf Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 30 Then
                ' A product from 3 to just below 30 keeps three decimals. vrange 5 and irange 5
                ' give 25, so raw 1000 shows 25.000.
                Me.TextBox_PA.Text = Format(P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_PB.Text = Format(P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_PC.Text = Format(P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_QA.Text = Format(Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_QB.Text = Format(Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_QC.Text = Format(Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_SA.Text = Format(S_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_SB.Text = Format(S_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_SC.Text = Format(S_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
            ElseIf Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 300 Then
                ' A product from 30 to just below 300 keeps two decimals. vrange 100 and irange 1
                ' give 100, so raw 1000 shows 100.00 and raw 333 shows 33.30.
                Me.TextBox_PA.Text = Format(P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_PB.Text = Format(P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_PC.Text = Format(P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_QA.Text = Format(Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_QB.Text = Format(Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_QC.Text = Format(Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_SA.Text = Format(S_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_SB.Text = Format(S_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_SC.Text = Format(S_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")

            ElseIf Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 3000 Then
                ' A product from 300 to just below 3000 is shown whole. vrange 220 and irange 5
                ' give 1100, so raw 456 gives 501.6 and shows 502.
                Me.TextBox_PA.Text = Format(P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PB.Text = Format(P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PC.Text = Format(P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QA.Text = Format(Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QB.Text = Format(Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QC.Text = Format(Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SA.Text = Format(S_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SB.Text = Format(S_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SC.Text = Format(S_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
            Else
                ' Products of 3000 and above use the same whole-number format. vrange 380 and
                ' irange 10 with raw 1000 show 3800.
                Me.TextBox_PA.Text = Format(P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PB.Text = Format(P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PC.Text = Format(P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QA.Text = Format(Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QB.Text = Format(Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QC.Text = Format(Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SA.Text = Format(S_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SB.Text = Format(S_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SC.Text = Format(S_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")

            End If


            ' Temperature arrives in tenths of a degree, so raw 253 shows 25.3℃.
            Me.TextBox_pt100_1.Text = Format(pt100_value(0) / 10, "0.0") + "℃"
            ' The background is set on every frame, so it goes back to wheat as soon as the flag
            ' returns to zero.
            If flay_err_pt100_1 <> 0 Then
                ' The red highlight depends only on flay_err_pt100_1. The text above is still
                ' updated with whatever value arrived, even while the box is red.
                Me.TextBox_pt100_1.BackColor = Color.Red
            Else
                Me.TextBox_pt100_1.BackColor = Color.Wheat
            End If
            ' The second sensor uses index 1 with the same tenths scale. A negative raw value such
            ' as -52 shows -5.2℃.
            Me.TextBox_pt100_2.Text = Format(pt100_value(1) / 10, "0.0") + "℃"
            ' This flag is independent of the first, so either box can be red while the other
            ' stays wheat.
            If flay_err_pt100_2 <> 0 Then
                Me.TextBox_pt100_2.BackColor = Color.Red
            Else
                Me.TextBox_pt100_2.BackColor = Color.Wheat
            End If
            '=====================================================230v
            Me.TextBox_V_ALARM.Text = Format(V_ALARM / 100, "0.00")


            ' Power factor arrives in thousandths: 1000 shows 1.000 and -866 shows -0.866.
            Me.TextBox_PFA.Text = Format(PF_array(0) / 1000, "0.000")
            ' Phase B and C power factors use indices 1 and 2 with the same scale. The
            ' three-decimal format keeps trailing zeros, so raw 500 shows 0.500.
            Me.TextBox_PFB.Text = Format(PF_array(1) / 1000, "0.000")
            Me.TextBox_PFC.Text = Format(PF_array(2) / 1000, "0.000")

            ' Energy arrives in thousandths, so raw 12345 shows 12.345.
            Me.TextBox_UAFKWH.Text = Format((1.0 * UAFKWH / 1000), "0.000")
            ' The F and N boxes of every phase share this thousandths scale. Raw 0 shows 0.000 and
            ' raw 1500 shows 1.500.
            Me.TextBox_UBFKWH.Text = Format((1.0 * UBFKWH / 1000), "0.000")
            Me.TextBox_UCFKWH.Text = Format((1.0 * UCFKWH / 1000), "0.000")
            Me.TextBox_UANKWH.Text = Format((1.0 * UANKWH / 1000), "0.000")
            Me.TextBox_UBNKWH.Text = Format((1.0 * UBNKWH / 1000), "0.000")
            ' These six energy boxes are rewritten on every mode 0 frame. Mode 3 fills a separate
            ' set of six from the second set's fields.
            Me.TextBox_UCNKWH.Text = Format((1.0 * UCNKWH / 1000), "0.000")


            ' Each error label is red while its flag is nonzero and black when it is zero. The
            ' flags are re-read on every frame, so a cleared fault shows at once.
            If flay_err_init_addr_fram <> 0 Then
                Me.Label_err_init_addr_fram.ForeColor = Color.Red
            Else
                Me.Label_err_init_addr_fram.ForeColor = Color.Black
            End If

            ' Each label has its own flag and its own If, so any combination of faults can show
            ' red at the same time.
            If flay_err_init_addr_flash <> 0 Then
                Me.Label_err_init_addr_fALSH.ForeColor = Color.Red
            Else
                Me.Label_err_init_addr_fALSH.ForeColor = Color.Black
            End If

            ' The check labels are separate from the init labels above, and each reads only its
            ' own flag.
            If flay_err_check_fram <> 0 Then
                Me.Label_err_check_fram.ForeColor = Color.Red
            Else
                Me.Label_err_check_fram.ForeColor = Color.Black
            End If

            If flay_err_check_flash <> 0 Then
                Me.Label1_err_check_fALSH.ForeColor = Color.Red
            Else
                Me.Label1_err_check_fALSH.ForeColor = Color.Black
            End If


            ' The two RN7302 labels follow flay_err_rn7302_1 and flay_err_rn7302_2 in the same
            ' way, one label per flag.
            If flay_err_rn7302_1 <> 0 Then
                Me.Label_RN7302_1.ForeColor = Color.Red
            Else
                Me.Label_RN7302_1.ForeColor = Color.Black
            End If

            ' The label colors hold until the next mode 0 frame, because no other mode changes
            ' them.
            If flay_err_rn7302_2 <> 0 Then
                Me.Label_RN7302_2.ForeColor = Color.Red
            Else
                Me.Label_RN7302_2.ForeColor = Color.Black
            End If

            ' calt_count is incremented before the test, so with calt_all_count = N only calls 1
            ' to N-1 of a window add samples. Call N adds nothing; it publishes the averages and
            ' resets. Only the first phase set (indices 0 to 2) feeds these statistics; the second
            ' set shown in mode 3 never does.
            calt_count += 1
            If calt_count < calt_all_count Then
                ' The sums hold raw, unscaled values. Range scaling is applied only when averages
                ' are published, so the ranges in effect at the end of a window apply to every
                ' sample in it.
                all_ia_value += I_array(0)
                all_ib_value += I_array(1)
                all_ic_value += I_array(2)

                ' Voltage sums use the raw units of V_array, so nine raw samples of 10000 sum to
                ' 90000. The sum fields must be wide enough for calt_all_count - 1 such samples.
                all_va_value += V_array(0)
                all_vb_value += V_array(1)
                all_vc_value += V_array(2)

                ' Signed active and reactive samples are added as they are, so these sums can go
                ' down as well as up.
                all_pa_value += P_array(0)
                all_pb_value += P_array(1)
                all_pc_value += P_array(2)
                all_qa_value += Q_array(0)
                all_qb_value += Q_array(1)
                all_qc_value += Q_array(2)

                ' The three-phase totals P_ALL, Q_ALL and S_ALL are summed apart from the
                ' per-phase values. Their published averages get an extra factor of 3 at the end
                ' of the window.
                all_p_value += P_ALL
                all_q_value += Q_ALL
                all_s_value += S_ALL
                all_pf_value += PF_ALL

                all_f_value += F
                ' Each extreme box is rewritten only when a new extreme arrives. It uses the same
                ' range scaling as the live current boxes, so changing TextBox_irange mid-window
                ' leaves older extremes shown at the old scale.
                If I_array(0) > max_ia_value Then
                    max_ia_value = I_array(0)
                    ' The empty format string gives the general numeric form, so extremes show
                    ' only the digits the value needs, such as 5.5 rather than 5.5000. This
                    ' differs from the fixed-decimal live boxes.
                    Me.TextBox_maxia.Text = Format((I_array(0) * Val(Me.TextBox_irange.Text) / 10000), "")
                End If
                ' This is a separate If, not an ElseIf of the max test. That lets one sample, such
                ' as the first of a window, set both the maximum and the minimum.
                If I_array(0) < min_ia_value Then
                    min_ia_value = I_array(0)
                    Me.TextBox_minia.Text = Format((I_array(0) * Val(Me.TextBox_irange.Text) / 10000), "")
                End If
                ' Phases B and C keep their own extremes, so each phase's trimmed average removes
                ' its own largest and smallest sample.
                If I_array(1) > max_ib_value Then
                    max_ib_value = I_array(1)
                    Me.TextBox_maxib.Text = Format((I_array(1) * Val(Me.TextBox_irange.Text) / 10000), "")
                End If
                If I_array(1) < min_ib_value Then
                    min_ib_value = I_array(1)
                    Me.TextBox_minib.Text = Format((I_array(1) * Val(Me.TextBox_irange.Text) / 10000), "")
                End If
                If I_array(2) > max_ic_value Then
                    max_ic_value = I_array(2)
                    Me.TextBox_maxic.Text = Format((I_array(2) * Val(Me.TextBox_irange.Text) / 10000), "")
                End If
                If I_array(2) < min_ic_value Then
                    min_ic_value = I_array(2)
                    Me.TextBox_minic.Text = Format((I_array(2) * Val(Me.TextBox_irange.Text) / 10000), "")
                End If
                ' Voltage extremes use TextBox_vrange over 10000, like the live voltage boxes. Raw
                ' 10000 at range 220 shows 220.
                If V_array(0) > max_va_value Then
                    max_va_value = V_array(0)
                    Me.TextBox_maxva.Text = Format((V_array(0) * Val(Me.TextBox_vrange.Text) / 10000), "")
                End If
                If V_array(0) < min_va_value Then
                    min_va_value = V_array(0)
                    Me.TextBox_minva.Text = Format((V_array(0) * Val(Me.TextBox_vrange.Text) / 10000), "")
                End If
                If V_array(1) > max_vb_value Then
                    max_vb_value = V_array(1)
                    Me.TextBox_maxvb.Text = Format((V_array(1) * Val(Me.TextBox_vrange.Text) / 10000), "")
                End If
                If V_array(1) < min_vb_value Then
                    min_vb_value = V_array(1)
                    Me.TextBox_minvb.Text = Format((V_array(1) * Val(Me.TextBox_vrange.Text) / 10000), "")
                End If
                If V_array(2) > max_vc_value Then
                    max_vc_value = V_array(2)
                    Me.TextBox_maxvc.Text = Format((V_array(2) * Val(Me.TextBox_vrange.Text) / 10000), "")
                End If
                If V_array(2) < min_vc_value Then
                    min_vc_value = V_array(2)
                    Me.TextBox_minvc.Text = Format((V_array(2) * Val(Me.TextBox_vrange.Text) / 10000), "")
                End If

                ' Power extremes use the live power scale, raw times vrange times irange over
                ' 1000, but without the fixed decimals of the live power boxes.
                If P_array(0) > max_pa_value Then
                    max_pa_value = P_array(0)
                    Me.TextBox_maxpa.Text = Format((P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                ' Power maxima start at -32767, so a window whose samples are all negative still
                ' records a real maximum.
                If P_array(0) < min_pa_value Then
                    min_pa_value = P_array(0)
                    Me.TextBox_minpa.Text = Format((P_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If P_array(1) > max_pb_value Then
                    max_pb_value = P_array(1)
                    Me.TextBox_maxpb.Text = Format((P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If P_array(1) < min_pb_value Then
                    min_pb_value = P_array(1)
                    Me.TextBox_minpb.Text = Format((P_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If P_array(2) > max_pc_value Then
                    max_pc_value = P_array(2)
                    Me.TextBox_maxpc.Text = Format((P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If P_array(2) < min_pc_value Then
                    min_pc_value = P_array(2)
                    Me.TextBox_minpc.Text = Format((P_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If

                ' Reactive power extremes work like the active ones, sign included. Raw -500 at
                ' product 1100 shows -550.
                If Q_array(0) > max_qa_value Then
                    max_qa_value = Q_array(0)
                    Me.TextBox_maxqa.Text = Format((Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_array(0) < min_qa_value Then
                    min_qa_value = Q_array(0)
                    Me.TextBox_minqa.Text = Format((Q_array(0) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_array(1) > max_qb_value Then
                    max_qb_value = Q_array(1)
                    Me.TextBox_maxqb.Text = Format((Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_array(1) < min_qb_value Then
                    min_qb_value = Q_array(1)
                    Me.TextBox_minqb.Text = Format((Q_array(1) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_array(2) > max_qc_value Then
                    max_qc_value = Q_array(2)
                    Me.TextBox_maxqc.Text = Format((Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_array(2) < min_qc_value Then
                    min_qc_value = Q_array(2)
                    Me.TextBox_minqc.Text = Format((Q_array(2) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If


                ' Totals are shown at the per-phase power scale times 3. For example, P_ALL 1000
                ' at vrange 220 and irange 5 gives 1000 * 3 * 1100 / 1000 = 3300.
                If P_ALL > max_p_value Then
                    max_p_value = P_ALL
                    Me.TextBox_maxp.Text = Format((P_ALL * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If P_ALL < min_p_value Then
                    min_p_value = P_ALL
                    Me.TextBox_minp.Text = Format((P_ALL * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_ALL > max_q_value Then
                    max_q_value = Q_ALL
                    Me.TextBox_maxq.Text = Format((Q_ALL * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                If Q_ALL < min_q_value Then
                    min_q_value = Q_ALL
                    Me.TextBox_minq.Text = Format((Q_ALL * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If
                ' Apparent power totals take the same factor of 3 as the active and reactive
                ' totals.
                If S_ALL > max_s_value Then
                    max_s_value = S_ALL
                    Me.TextBox_maxs.Text = Format((S_ALL * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If

                If S_ALL < min_s_value Then
                    min_s_value = S_ALL
                    Me.TextBox_mins.Text = Format((S_ALL * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                End If

                If PF_ALL > max_pf_value Then
                    max_pf_value = PF_ALL
                    Me.TextBox_maxpf.Text = Format((PF_ALL / 10000), "")
                End If
                If PF_ALL < min_pf_value Then
                    min_pf_value = PF_ALL
                    Me.TextBox_minpf.Text = Format((PF_ALL / 10000), "")
                End If
                If F > max_f_value Then
                    max_f_value = F
                    ' Frequency extremes use the hundredths scale of the live box, so raw 4998
                    ' shows 49.98.
                    Me.TextBox_maxf.Text = Format((F / 100), "")
                End If
                If F < min_f_value Then
                    min_f_value = F
                    Me.TextBox_minf.Text = Format((F / 100), "")
                End If
            Else
                ' The next call then counts as sample 1 of a new window. With calt_all_count = 10
                ' that gives nine sampling calls and then one publishing call, over and over.
                calt_count = 0

                ' Trimmed average. N-1 samples were summed, and taking out the largest and the
                ' smallest leaves N-3, hence the divisor. Example with N = 10: nine raw currents
                ' summing to 90000, with max 11000 and min 9000, give (90000 - 11000 - 9000) / 7 =
                ' 10000 raw, which shows 5 at irange 5. calt_all_count must be above 3, or the
                ' divisor is zero or negative.
                Me.TextBox_avgia.Text = Format((((all_ia_value - max_ia_value - min_ia_value) / (calt_all_count - 3)) * Val(Me.TextBox_irange.Text) / 10000), "")
                ' Every average uses the same divisor, so all of them cover the same trimmed
                ' sample count.
                Me.TextBox_avgib.Text = Format((((all_ib_value - max_ib_value - min_ib_value) / (calt_all_count - 3)) * Val(Me.TextBox_irange.Text) / 10000), "")
                Me.TextBox_avgic.Text = Format((((all_ic_value - max_ic_value - min_ic_value) / (calt_all_count - 3)) * Val(Me.TextBox_irange.Text) / 10000), "")
                ' Voltage averages are scaled by TextBox_vrange as it reads now, not as it read
                ' when the samples arrived.
                Me.TextBox_avgva.Text = Format((((all_va_value - max_va_value - min_va_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) / 10000), "")
                Me.TextBox_avgvb.Text = Format((((all_vb_value - max_vb_value - min_vb_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) / 10000), "")
                Me.TextBox_avgvc.Text = Format((((all_vc_value - max_vc_value - min_vc_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) / 10000), "")

                ' Per-phase power averages use the vrange times irange over 1000 scale. With
                ' product 1100, a trimmed raw mean of 500 shows 550.
                Me.TextBox_avgpa.Text = Format((((all_pa_value - max_pa_value - min_pa_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                Me.TextBox_avgpb.Text = Format((((all_pb_value - max_pb_value - min_pb_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                Me.TextBox_avgpc.Text = Format((((all_pc_value - max_pc_value - min_pc_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                Me.TextBox_avgqa.Text = Format((((all_qa_value - max_qa_value - min_qa_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                Me.TextBox_avgqb.Text = Format((((all_qb_value - max_qb_value - min_qb_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                Me.TextBox_avgqc.Text = Format((((all_qc_value - max_qc_value - min_qc_value) / (calt_all_count - 3)) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")

                ' The totals multiply the trimmed mean by 3, as their extremes do. A trimmed raw
                ' mean of 1000 at product 1100 shows 3300.
                Me.TextBox_avgp.Text = Format((((all_p_value - max_p_value - min_p_value) / (calt_all_count - 3)) * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                Me.TextBox_avgq.Text = Format((((all_q_value - max_q_value - min_q_value) / (calt_all_count - 3)) * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")
                ' The apparent power average follows the same pattern with the S sums and
                ' extremes.
                Me.TextBox_avgs.Text = Format((((all_s_value - max_s_value - min_s_value) / (calt_all_count - 3)) * 3 * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000), "")

                Me.TextBox_avgpf.Text = Format((PF_ALL / 1000), "")


                Me.TextBox_avgf.Text = Format((F / 100), "")

                ' These sentinels must lie outside the expected raw range. The extremes only move
                ' on a strictly greater or smaller sample, so the first sample of the next window
                ' replaces both max and min. The boxes then reflect the new window instead of
                ' keeping the old one. Voltage and current maxima start at 0, so those raw values
                ' are expected to be zero or above.
                max_ia_value = 0
                ' Only a raw current strictly below 32767 can become the first minimum of the new
                ' window. A sample of exactly 32767 leaves the sentinel in place.
                min_ia_value = 32767
                avg_ia_value = 0
                ' Clearing the sums means the next window's trimmed average uses only its own
                ' samples.
                all_ia_value = 0
                max_ib_value = 0
                min_ib_value = 32767
                avg_ib_value = 0
                all_ib_value = 0
                max_ic_value = 0
                min_ic_value = 32767
                avg_ic_value = 0
                all_ic_value = 0

                ' Voltage sentinels match the current ones: the maximum starts at 0 and the
                ' minimum at 32767.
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

                ' Active and reactive power can be signed, so their maxima start at -32767 rather
                ' than 0. Per-phase raw values are expected to stay within plus or minus 32767 for
                ' the first sample to register.
                max_pa_value = -32767
                ' Each per-phase power minimum starts at 32767. Any signed sample below that
                ' becomes the first minimum of the window.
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

                ' Reactive power sentinels mirror the active power ones, with limits on both the
                ' negative and the positive side.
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

                ' The three-phase totals get sentinels ten times wider than the per-phase ones,
                ' matching their larger raw range.
                max_p_value = -327670
                ' Active power total limits are plus and minus 327670.
                min_p_value = 327670
                avg_p_value = 0
                all_p_value = 0
                max_q_value = -327670
                min_q_value = 32767
                avg_q_value = 0
                all_q_value = 0
                ' Like voltage and current, the apparent power total maximum starts at 0, so raw
                ' S_ALL values are expected to be zero or above.
                max_s_value = 0
                min_s_value = 327670
                avg_s_value = 0
                all_s_value = 0
                ' Power factor extremes start at plus and minus 20000. A raw value beyond these
                ' bounds would never register as a new extreme.
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0

                ' Frequency is non-negative, so its maximum starts at 0 and its minimum far above
                ' any raw value in hundredths.
                max_f_value = 0
                ' 500000 in hundredths lies far above any raw frequency, so the first sample of a
                ' window always becomes the new minimum.
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0
                calt_count = 0
            End If

        ElseIf flay_receive_static = 1 Then

            ' Mode 1 appends str plus a line break instead of replacing the text, so the box keeps
            ' every line received in this mode.
            Me.TextBoxRecieve.Text += str + vbNewLine
        ElseIf flay_receive_static = 2 Then


            '===============================================================
            '从线程里面改变，界面显示不改，必须返回事先定义好的主线程再改:上面已经改过来了！！！！！！！！！
            'harmonic

            Me.TextBox_haraii.Text = Format(har_value_array(0) / 100, "0.00")
            ' Harmonic values arrive in hundredths, so 1234 shows 12.34. Array index k fills box
            ' har(k+1) for k from 1 to 20.
            Me.TextBox_har2.Text = Format(har_value_array(1) / 100, "0.00")
            ' Index 2 fills har3. Each box's number is one more than its array index.
            Me.TextBox_har3.Text = Format(har_value_array(2) / 100, "0.00")
            Me.TextBox_har4.Text = Format(har_value_array(3) / 100, "0.00")
            Me.TextBox_har5.Text = Format(har_value_array(4) / 100, "0.00")
            Me.TextBox_har6.Text = Format(har_value_array(5) / 100, "0.00")
            Me.TextBox_har7.Text = Format(har_value_array(6) / 100, "0.00")
            Me.TextBox_har8.Text = Format(har_value_array(7) / 100, "0.00")
            Me.TextBox_har9.Text = Format(har_value_array(8) / 100, "0.00")
            Me.TextBox_har10.Text = Format(har_value_array(9) / 100, "0.00")
            ' Every harmonic box uses the fixed two-decimal format, so raw 5 shows 0.05 and raw 0
            ' shows 0.00.
            Me.TextBox_har11.Text = Format(har_value_array(10) / 100, "0.00")
            Me.TextBox_har12.Text = Format(har_value_array(11) / 100, "0.00")
            Me.TextBox_har13.Text = Format(har_value_array(12) / 100, "0.00")
            Me.TextBox_har14.Text = Format(har_value_array(13) / 100, "0.00")
            Me.TextBox_har15.Text = Format(har_value_array(14) / 100, "0.00")
            Me.TextBox_har16.Text = Format(har_value_array(15) / 100, "0.00")
            Me.TextBox_har17.Text = Format(har_value_array(16) / 100, "0.00")
            Me.TextBox_har18.Text = Format(har_value_array(17) / 100, "0.00")
            Me.TextBox_har19.Text = Format(har_value_array(18) / 100, "0.00")
            Me.TextBox_har20.Text = Format(har_value_array(19) / 100, "0.00")
            Me.TextBox_har21.Text = Format(har_value_array(20) / 100, "0.00")
            ' Index 21 is the last one read, so har_value_array needs at least 22 elements. Mode 2
            ' changes no other boxes, so the phase readings and statistics keep the values left by
            ' the last mode 0 or mode 3 frame.
            Me.TextBox_har22.Text = Format(har_value_array(21) / 100, "0.00")
        ElseIf flay_receive_static = 3 Then
            ' Mode 3 shows the second phase set at array indices 3 to 5, with the same range
            ' scaling and decimal rules as mode 0. It does not touch the statistics or the receive
            ' counter.
            If Val(Me.TextBox_vrange.Text) < 10 Then
                ' The second set reads V_array indices 3 to 5, so V_array needs at least six
                ' elements. Decimals again follow TextBox_vrange: range 5 with raw 10000 shows
                ' 5.0000.
                Me.TextBox_VA2.Text = Format(V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VB2.Text = Format(V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
                Me.TextBox_VC2.Text = Format(V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.0000")
            ElseIf Val(Me.TextBox_vrange.Text) < 100 Then
                ' Same thresholds as the first set: range 50 with raw 10000 shows 50.000.
                Me.TextBox_VA2.Text = Format(V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VB2.Text = Format(V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
                Me.TextBox_VC2.Text = Format(V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.000")
            ElseIf Val(Me.TextBox_vrange.Text) < 1000 Then
                ' Range 380 with raw 5000 shows 190.00.
                Me.TextBox_VA2.Text = Format(V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VB2.Text = Format(V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
                Me.TextBox_VC2.Text = Format(V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.00")
            ElseIf Val(Me.TextBox_vrange.Text) < 10000 Then
                ' Range 1000 with raw 4567 shows 456.7.
                Me.TextBox_VA2.Text = Format(V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VB2.Text = Format(V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
                Me.TextBox_VC2.Text = Format(V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0.0")
            Else
                ' Ranges of 10000 and above give whole numbers, as in mode 0.
                Me.TextBox_VA2.Text = Format(V_array(3) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VB2.Text = Format(V_array(4) * Val(Me.TextBox_vrange.Text) / 10000, "0")
                Me.TextBox_VC2.Text = Format(V_array(5) * Val(Me.TextBox_vrange.Text) / 10000, "0")
            End If

            ' Second-set currents come from I_array indices 3 to 5 and use the first set's irange
            ' thresholds. irange 5 with raw 2000 shows 1.0000.
            If Val(Me.TextBox_irange.Text) < 10 Then
                Me.TextBox_IA2.Text = Format(I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IB2.Text = Format(I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
                Me.TextBox_IC2.Text = Format(I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.0000")
            ElseIf Val(Me.TextBox_irange.Text) < 100 Then
                ' irange from 10 to just below 100 gives three decimals, matching the first-set
                ' current boxes.
                Me.TextBox_IA2.Text = Format(I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IB2.Text = Format(I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
                Me.TextBox_IC2.Text = Format(I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.000")
            ElseIf Val(Me.TextBox_irange.Text) < 1000 Then
                ' irange 200 with raw 2500 shows 50.00.
                Me.TextBox_IA2.Text = Format(I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IB2.Text = Format(I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
                Me.TextBox_IC2.Text = Format(I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.00")
            ElseIf Val(Me.TextBox_irange.Text) < 10000 Then
                ' irange 1500 with raw 10000 shows 1500.0.
                Me.TextBox_IA2.Text = Format(I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IB2.Text = Format(I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
                Me.TextBox_IC2.Text = Format(I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0.0")
            Else
                ' irange of 10000 or more gives whole numbers.
                Me.TextBox_IA2.Text = Format(I_array(3) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IB2.Text = Format(I_array(4) * Val(Me.TextBox_irange.Text) / 10000, "0")
                Me.TextBox_IC2.Text = Format(I_array(5) * Val(Me.TextBox_irange.Text) / 10000, "0")
            End If

            ' F2 uses the same hundredths scale as F.
            Me.TextBox_F2.Text = Format(F2 / 100, "0.00")


            ' The second set's power uses the same formula and product thresholds as mode 0.
            If Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 3 Then
                ' P, Q and S for the second set come from indices 3 to 5 of their arrays, so each
                ' array needs at least six elements. A product under 3 again gives four decimals.
                Me.TextBox_PA2.Text = Format(P_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_PB2.Text = Format(P_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_PC2.Text = Format(P_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_QA2.Text = Format(Q_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_QB2.Text = Format(Q_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_QC2.Text = Format(Q_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_SA2.Text = Format(S_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_SB2.Text = Format(S_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
                Me.TextBox_SC2.Text = Format(S_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.0000")
            ElseIf Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 30 Then
                ' A product from 3 to just below 30 gives three decimals: vrange 5 and irange 5
                ' with raw 1000 show 25.000.
                Me.TextBox_PA2.Text = Format(P_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_PB2.Text = Format(P_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_PC2.Text = Format(P_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_QA2.Text = Format(Q_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_QB2.Text = Format(Q_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_QC2.Text = Format(Q_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_SA2.Text = Format(S_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_SB2.Text = Format(S_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
                Me.TextBox_SC2.Text = Format(S_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.000")
            ElseIf Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 300 Then
                ' A product from 30 to just below 300 gives two decimals: product 100 with raw 333
                ' shows 33.30.
                Me.TextBox_PA2.Text = Format(P_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_PB2.Text = Format(P_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_PC2.Text = Format(P_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_QA2.Text = Format(Q_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_QB2.Text = Format(Q_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_QC2.Text = Format(Q_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_SA2.Text = Format(S_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_SB2.Text = Format(S_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
                Me.TextBox_SC2.Text = Format(S_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0.00")
            ElseIf Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) < 3000 Then
                ' A product from 300 to just below 3000 shows whole numbers: product 1100 with raw
                ' 456 shows 502.
                Me.TextBox_PA2.Text = Format(P_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PB2.Text = Format(P_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PC2.Text = Format(P_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QA2.Text = Format(Q_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QB2.Text = Format(Q_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QC2.Text = Format(Q_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SA2.Text = Format(S_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SB2.Text = Format(S_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SC2.Text = Format(S_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
            Else
                ' Products of 3000 and above also show whole numbers: product 3800 with raw 1000
                ' shows 3800.
                Me.TextBox_PA2.Text = Format(P_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PB2.Text = Format(P_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_PC2.Text = Format(P_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QA2.Text = Format(Q_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QB2.Text = Format(Q_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_QC2.Text = Format(Q_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SA2.Text = Format(S_array(3) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SB2.Text = Format(S_array(4) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")
                Me.TextBox_SC2.Text = Format(S_array(5) * Val(Me.TextBox_vrange.Text) * Val(Me.TextBox_irange.Text) / 1000, "0")

            End If


            ' In mode 3 the temperatures are shown without the error coloring used in mode 0.
            Me.TextBox_PT100_11.Text = Format(pt100_value(0) / 10, "0.0") + "℃"
            Me.TextBox_PT100_22.Text = Format(pt100_value(1) / 10, "0.0") + "℃"

            ' The second set's power factors use the same thousandths scale.
            Me.TextBox_PFA2.Text = Format(PF_array(3) / 1000, "0.000")
            ' Phases B and C of the second set read indices 4 and 5, so raw -1000 shows -1.000.
            Me.TextBox_PFB2.Text = Format(PF_array(4) / 1000, "0.000")
            Me.TextBox_PFC2.Text = Format(PF_array(5) / 1000, "0.000")

            ' The second set's energies use the same thousandths scale.
            Me.TextBox_UA2FKWH.Text = Format((1.0 * UA2FKWH / 1000), "0.000")
            Me.TextBox_UB2FKWH.Text = Format((1.0 * UB2FKWH / 1000), "0.000")
            Me.TextBox_UC2FKWH.Text = Format((1.0 * UC2FKWH / 1000), "0.000")
            Me.TextBox_UA2NKWH.Text = Format((1.0 * UA2NKWH / 1000), "0.000")
            Me.TextBox_UB2NKWH.Text = Format((1.0 * UB2NKWH / 1000), "0.000")
            ' This is the last update in mode 3. The first-set boxes, the receive counter and the
            ' statistics keep the values from the last mode 0 frame.
            Me.TextBox_UC2NKWH.Text = Format((1.0 * UC2NKWH / 1000), "0.000")
        End If
    End Sub

End Class
