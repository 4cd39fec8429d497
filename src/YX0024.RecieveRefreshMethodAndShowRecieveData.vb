Imports System.Data.OleDb

Partial Public Class YX0024
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public entry point that forwards the received text unchanged to ShowRecieveData.
    ''' </summary>
    Public Sub RecieveRefreshMethod(ByVal str As String)
        ' Forwarding directly means ShowRecieveData runs on the caller's thread. It writes to
        ' WinForms controls, which may only be touched on the thread that created them, so a
        ' caller on a background thread would have to go through Invoke first.
        ShowRecieveData(str)
    End Sub

    '显示接收到的数据
    Private Sub ShowRecieveData(ByVal str As String)
        '这里屏蔽的原因是因为，在窗体关闭时，可能还有要显示的数据，
        '那么此时有必要屏蔽掉，否则将会出现异常
        If flay_receive_static = 0 Then
            ' In this branch the box is overwritten, so it shows only the most recent reception.
            ' The else branch appends instead.
            TextBoxRecieve.Text = str
            ' The counter only advances in this branch, so data that arrives while
            ' flay_receive_static is non-zero is not counted.
            receive_data_count += 1
            ' The integer is turned into text by implicit conversion. After the third counted
            ' reception the box reads "3".
            TextBox_receive_count.Text = receive_data_count
            ' And is not short-circuit, so both conditions are always evaluated. The log line only
            ' grows while tab 1 is selected and flay_receive_arer is 55. Time fields are not
            ' zero-padded, so 9:05:03 shows as 9:5:3.
            If TabControl1.SelectedIndex = 1 And flay_receive_arer = 55 Then
                '判断磁盘信息页面是否是激活的，计算机实时信息也能实时显示
                '接收计时器开始,刷新IO状态
                RichTextBox_receive.Text = RichTextBox_receive.Text & "接收:第" & receive_data_count & " 次  " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " " & str & vbCrLf
            End If
            '20080903 接收到的数据，解开里面的IO输入数值
            '23 22 21 20 19 保留
            If ((io_input_value >> 23) Mod 2) = 1 Then
                ' The integer 1 or 0 is turned into the label text by implicit conversion.
                Label_bit23.Text = 1
                ' A set bit is shown as red "1" and a clear bit as black "0". Each block writes
                ' both Text and ForeColor, so a label that was red on the previous reception turns
                ' black again once its bit clears.
                Label_bit23.ForeColor = Color.Red
            Else
                Label_bit23.Text = 0
                Label_bit23.ForeColor = Color.Black
            End If
            ' This method never parses str. The labels show whatever io_input_value holds when it
            ' runs. Example: with io_input_value = 4194304 (2 to the 22nd power), shifting by 22
            ' gives 1 and Mod 2 gives 1, so bit22 turns red. Shifting by 23 gives 0, so bit23
            ' stays black.
            If ((io_input_value >> 22) Mod 2) = 1 Then
                Label_bit22.Text = 1
                Label_bit22.ForeColor = Color.Red
            Else
                Label_bit22.Text = 0
                Label_bit22.ForeColor = Color.Black
            End If
            If ((io_input_value >> 21) Mod 2) = 1 Then
                Label_bit21.Text = 1
                Label_bit21.ForeColor = Color.Red
            Else
                Label_bit21.Text = 0
                Label_bit21.ForeColor = Color.Black
            End If
            If ((io_input_value >> 20) Mod 2) = 1 Then
                Label_bit20.Text = 1
                Label_bit20.ForeColor = Color.Red
            Else
                Label_bit20.Text = 0
                Label_bit20.ForeColor = Color.Black
            End If
            If ((io_input_value >> 19) Mod 2) = 1 Then
                Label_bit19.Text = 1
                Label_bit19.ForeColor = Color.Red
            Else
                Label_bit19.Text = 0
                Label_bit19.ForeColor = Color.Black
            End If
            '如果是6路时钟，这里需要对IO进行刷新。
            '18 17 16 15 14 13 是开入的数据
            If ((io_input_value >> 18) Mod 2) = 1 Then
                Label_bit18.Text = 1
                Label_bit18.ForeColor = Color.Red
            Else
                Label_bit18.Text = 0
                Label_bit18.ForeColor = Color.Black
            End If
            If ((io_input_value >> 17) Mod 2) = 1 Then
                Label_bit17.Text = 1
                Label_bit17.ForeColor = Color.Red
            Else
                Label_bit17.Text = 0
                Label_bit17.ForeColor = Color.Black
            End If
            If ((io_input_value >> 16) Mod 2) = 1 Then
                Label_bit16.ForeColor = Color.Red
                ' Unlike the other blocks, this one sets the colour before the text. The final
                ' state of the label is the same either way.
                Label_bit16.Text = 1
            Else
                Label_bit16.Text = 0
                Label_bit16.ForeColor = Color.Black
            End If
            If ((io_input_value >> 15) Mod 2) = 1 Then
                Label_bit15.Text = 1
                Label_bit15.ForeColor = Color.Red
            Else
                Label_bit15.Text = 0
                Label_bit15.ForeColor = Color.Black
            End If
            If ((io_input_value >> 14) Mod 2) = 1 Then
                Label_bit14.Text = 1
                Label_bit14.ForeColor = Color.Red
            Else
                Label_bit14.Text = 0
                Label_bit14.ForeColor = Color.Black
            End If
            If ((io_input_value >> 13) Mod 2) = 1 Then
                Label_bit13.Text = 1
                Label_bit13.ForeColor = Color.Red
            Else
                Label_bit13.Text = 0
                Label_bit13.ForeColor = Color.Black
            End If
            '12 代输入的数据
            If ((io_input_value >> 12) Mod 2) = 1 Then
                Label_bit12.Text = 1
                Label_bit12.ForeColor = Color.Red
            Else
                Label_bit12.Text = 0
                Label_bit12.ForeColor = Color.Black
            End If
            '11 12 敲击开入 一路是快分  一路是跳闸保持

            If ((io_input_value >> 11) Mod 2) = 1 Then
                Label_bit11.Text = 1
                Label_bit11.ForeColor = Color.Red
            Else
                Label_bit11.Text = 0
                Label_bit11.ForeColor = Color.Black
            End If

            ' Example: io_input_value = 1024 shifted right by 10 gives 1, so bit10 turns red.
            ' Shifting it by 9 gives 2, and 2 Mod 2 is 0, so bit9 stays black.
            If ((io_input_value >> 10) Mod 2) = 1 Then
                Label_bit10.Text = 1
                Label_bit10.ForeColor = Color.Red
            Else
                Label_bit10.Text = 0
                Label_bit10.ForeColor = Color.Black
            End If
            If ((io_input_value >> 9) Mod 2) = 1 Then
                Label_bit9.Text = 1
                Label_bit9.ForeColor = Color.Red
            Else
                Label_bit9.Text = 0
                Label_bit9.ForeColor = Color.Black
            End If
            If ((io_input_value >> 8) Mod 2) = 1 Then
                Label_bit8.Text = 1
                Label_bit8.ForeColor = Color.Red
            Else
                Label_bit8.Text = 0
                Label_bit8.ForeColor = Color.Black
            End If
            If ((io_input_value >> 7) Mod 2) = 1 Then
                Label_bit7.Text = 1
                Label_bit7.ForeColor = Color.Red
            Else
                Label_bit7.Text = 0
                Label_bit7.ForeColor = Color.Black
            End If
            If ((io_input_value >> 6) Mod 2) = 1 Then
                Label_bit6.Text = 1
                Label_bit6.ForeColor = Color.Red
            Else
                Label_bit6.Text = 0
                Label_bit6.ForeColor = Color.Black
            End If
            If ((io_input_value >> 5) Mod 2) = 1 Then
                Label_bit5.Text = 1
                Label_bit5.ForeColor = Color.Red
            Else
                Label_bit5.Text = 0
                Label_bit5.ForeColor = Color.Black
            End If
            If ((io_input_value >> 4) Mod 2) = 1 Then
                Label_bit4.Text = 1
                Label_bit4.ForeColor = Color.Red
            Else
                Label_bit4.Text = 0
                Label_bit4.ForeColor = Color.Black
            End If
            If ((io_input_value >> 3) Mod 2) = 1 Then
                Label_bit3.Text = 1
                Label_bit3.ForeColor = Color.Red
            Else
                Label_bit3.Text = 0
                Label_bit3.ForeColor = Color.Black
            End If
            If ((io_input_value >> 2) Mod 2) = 1 Then
                Label_bit2.Text = 1
                Label_bit2.ForeColor = Color.Red
            Else
                Label_bit2.Text = 0
                Label_bit2.ForeColor = Color.Black
            End If
            If ((io_input_value >> 1) Mod 2) = 1 Then
                Label_bit1.Text = 1
                Label_bit1.ForeColor = Color.Red
            Else
                Label_bit1.Text = 0
                Label_bit1.ForeColor = Color.Black
            End If
            ' A shift by zero leaves the value unchanged, so this tests only the lowest bit. An
            ' odd io_input_value lights bit0 and an even one clears it.
            If ((io_input_value >> 0) Mod 2) = 1 Then
                Label_bit0.Text = 1
                Label_bit0.ForeColor = Color.Red
            Else
                Label_bit0.Text = 0
                Label_bit0.ForeColor = Color.Black
            End If
            ' SelectedIndex must be -1 or within the combo box's item count, otherwise WinForms
            ' throws ArgumentOutOfRangeException.
            ComboBox_INPUT_JX.SelectedIndex = INPUT_JX
            ' Both combo boxes are set on every counted reception. Any choice the user makes
            ' between receptions is therefore replaced by OUTPUT_JX and INPUT_JX. The same index
            ' range rule applies to this box.
            ComboBox_OUTPUT_JX.SelectedIndex = OUTPUT_JX

            '计算均值
            calt_count = calt_count + 1
            ' calt_count is raised before the test, so each cycle sums only calt_all_count - 1
            ' samples. With calt_all_count = 10, samples 1 to 9 are added, and the 10th is dropped
            ' and triggers the reset. With calt_all_count at 1 or less, every sample resets and
            ' nothing is ever summed.
            If calt_count < calt_all_count Then
                ' Only the sums are built here. An average would be the sum divided by the number
                ' of samples actually added, which is calt_all_count - 1 and not calt_all_count.
                all_ia_value = all_ia_value + I_array(0)
                ' The three phases are read from indexes 0, 1 and 2. I_array, V_array, P_array and
                ' Q_array each need at least three elements, or this step throws
                ' IndexOutOfRangeException before the remaining sums are added.
                all_ib_value = all_ib_value + I_array(1)
                all_ic_value = all_ic_value + I_array(2)
                '电压
                all_va_value = all_va_value + V_array(0)
                all_vb_value = all_vb_value + V_array(1)
                all_vc_value = all_vc_value + V_array(2)

                '功率
                all_pa_value = all_pa_value + P_array(0)
                all_pb_value = all_pb_value + P_array(1)
                all_pc_value = all_pc_value + P_array(2)
                '无功

                all_qa_value = all_qa_value + Q_array(0)
                all_qb_value = all_qb_value + Q_array(1)
                all_qc_value = all_qc_value + Q_array(2)

                ' The three-phase totals are built from the single values P_ALL, Q_ALL, S_ALL,
                ' PF_ALL and F rather than from the arrays. They advance in the same cycle as the
                ' per-phase sums.
                all_p_value = all_p_value + P_ALL
                all_q_value = all_q_value + Q_ALL
                all_s_value = all_s_value + S_ALL
                all_pf_value = all_pf_value + PF_ALL
                all_f_value = all_f_value + F
            Else
                '平均值初始化
                calt_count = 0
                '最大电流
                max_ia_value = 0
                ' In the reset branch the current and voltage extremes go back to max 0 and min
                ' 32767, and their averages and sums are zeroed.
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
                '最大电压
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
                '最大功率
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
                '三相汇总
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
                max_pf_value = -20000
                min_pf_value = 20000
                avg_pf_value = 0
                all_pf_value = 0
                max_f_value = 0
                min_f_value = 500000
                avg_f_value = 0
                all_f_value = 0


                ' After this reset the next call raises calt_count to 1 and summing starts again.
                ' With calt_all_count = 10, the sample that triggered the reset is not added, and
                ' the following nine are.
                calt_count = 0
            End If

        Else

            ' With flay_receive_static non-zero, each line is appended rather than replacing the
            ' text. The receive counter and the input labels are then left unchanged.
            Me.TextBoxRecieve.Text &= str & vbCrLf

            ' A pending read request is answered once. 209 sets flay_pwm to 0 and 210 sets it to
            ' 1, and clearing flay_read_pwm stops a later line from applying it again. This only
            ' runs while flay_receive_static is non-zero.
            If flay_read_pwm = 209 Then
                ' The request code is cleared before flay_pwm is set. A later appended line with
                ' flay_read_pwm still at 0 then leaves flay_pwm untouched.
                flay_read_pwm = 0
                flay_pwm = 0

            ElseIf flay_read_pwm = 210 Then
                ' Code 210 follows the same one-shot pattern as 209, only setting flay_pwm to 1.
                ' Any other non-zero value of flay_read_pwm passes through unchanged and is
                ' checked again on the next reception.
                flay_read_pwm = 0
                flay_pwm = 1

            End If

        End If

    End Sub

End Class
