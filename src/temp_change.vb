''' <summary>
''' Converts between a temperature and either a resistance (signal types below 11) or a thermocouple
''' millivolt value (types 11 and above) by linear interpolation in lookup tables indexed by signal
''' type. buffer_signal_type is shared state: the combo box handler sets it, and both conversion
''' routines read it to pick tables, step size and display format, so a type must be selected before
''' any conversion runs. temp_change_r_mv works forward and, for thermocouples, subtracts the
''' cold-junction value. r_mv_change_temp scans the table in reverse and reuses temp_change_r_mv to
''' obtain the cold-junction offset.
''' </summary>
Public Class temp_change
    '温度转换步骤：
    '先转换成电压值，处理好换算基准和显示
    '再把电压转换为温度
    Dim buffer_signal_type As Long

    ''' <summary>
    ''' Relabels the form for resistance or voltage, shows the cold-junction inputs only for
    ''' thermocouples, then recomputes so the output matches the new type.
    ''' </summary>
    Private Sub ComboBox_input_type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_input_type.SelectedIndexChanged
        buffer_signal_type = ComboBox_input_type.SelectedIndex
        If (ComboBox_input_type.SelectedIndex < 11) Then
            Label_r.Text = "热电阻电阻值："
            Label_danwei.Text = "Ω"
            Label_col_t.Visible = False
            Label_danwei_col_t.Visible = False
            TextBox_col_t.Visible = False
            Button_t_change_r.Text = "温度换算成电阻"
            Button_r_change_t.Text = "电阻换算成温度"
        Else
            Label_r.Text = "热电偶电压值："
            Label_danwei.Text = "mV"
            Label_col_t.Visible = True
            Label_danwei_col_t.Visible = True
            TextBox_col_t.Visible = True
            Button_t_change_r.Text = "温度换算成电压"
            Button_r_change_t.Text = "电压换算成温度"
        End If
        '开始换算
        temp_change_r_mv()
    End Sub
    '输入温度，通过转换表输出断面阻值
    Private Sub temp_change_r_mv()
        Dim temp As Single, temp_buff As Single, pos_temp As Long, find_temp As Long
        Dim out_value As Single, out_value2 As Single, find_count As Long
        Dim add_temp As Integer
        '查表周期
        If (buffer_signal_type < 11) Or (buffer_signal_type = 12) Then
            ' Table spacing in degrees is 10 for types below 11 and for type 12, and 20 for every
            ' other type; the temperature is divided by it to choose a segment.
            add_temp = 10
        Else
            add_temp = 20
        End If
        ' Val reads only the leading numeric part, so empty or non-numeric text gives 0.
        temp = Val(TextBox_t.Text)
        ' Type 11 always takes this branch, even for negative input, because its table has no
        ' negative part.
        If (temp >= 0) Or (buffer_signal_type = 11) Then
            temp_buff = temp
            If (buffer_signal_type = 11) Then
                ' The B-type table starts at 100 degrees, so the index is counted from there;
                ' anything below 100 is clamped to the first segment.
                temp_buff = temp - 100
                If (temp_buff < 0) Then temp_buff = 0
            End If
            ' The \ operator rounds the Single to a whole number before dividing, so with step 10
            ' an input of 25 gives segment 2, but 29.6 counts as 30 and gives segment 3.
            find_count = pos_find_count_array(buffer_signal_type) + temp_buff \ add_temp
            ' Indexes above find_count_array - 2 are held at find_count_array - 1, which keeps hot
            ' inputs on the table's top entries.
            If (find_count > (find_count_array(buffer_signal_type) - 2)) Then find_count = find_count_array(buffer_signal_type) - 1
            ' This is the segment's starting temperature; with segment 2 and step 10 it is 20, so
            ' 25 interpolates halfway between the two entries.
            pos_temp = (find_count - pos_find_count_array(buffer_signal_type)) * add_temp
            If (buffer_signal_type = 11) Then
                '如果是B型热电偶，由于是从100度开始测量的
                If (temp > 45) Then '小于45度，电压为0
                    ' Inputs at or below 45 degrees report 0; above that, the 100-degree offset is
                    ' added back before interpolating.
                    pos_temp = pos_temp + 100
                    out_value = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - pos_temp) / add_temp
                Else
                    out_value = 0
                End If
            Else
                ' Linear interpolation: value = T[i] + (T[i+1] - T[i]) * (t - segment start) /
                ' step.
                out_value = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - pos_temp) / add_temp
            End If
            '换算显示
            If (buffer_signal_type < 12) Then
                '如果是热电阻型，显示格式为2位小数
                If (buffer_signal_type < 11) Then
                    ' Resistance tables are scaled by 100 and shown with two decimals, while type
                    ' 11 is scaled by 1000 and shown with three; r_mv_change_temp applies the same
                    ' factors in reverse.
                    TextBox_r.Text = Format((out_value / 100), "0.00")
                Else
                    '显示为3位小数
                    TextBox_r.Text = Format((out_value / 1000), "0.000")
                End If
            Else
                '如果是热电偶，求得电压，根据冷端温度再查到冷端电压，两者相差即为测量电压值
                temp = Val(TextBox_col_t.Text)
                ' The cold-junction temperature goes through the same positive lookup, and the
                ' displayed value is the hot-end value minus the cold-end value.
                If (temp >= 0) Or (buffer_signal_type = 11) Then
                    temp_buff = temp
                    If (buffer_signal_type = 11) Then
                        temp_buff = temp - 100
                        If (temp_buff < 0) Then temp_buff = 0
                    End If
                    find_count = pos_find_count_array(buffer_signal_type) + temp_buff \ add_temp
                    If (find_count > (find_count_array(buffer_signal_type) - 2)) Then find_count = find_count_array(buffer_signal_type) - 1
                    pos_temp = (find_count - pos_find_count_array(buffer_signal_type)) * add_temp
                    If (buffer_signal_type = 11) Then pos_temp = pos_temp + 100
                    out_value2 = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - pos_temp) / add_temp
                    ' Example: a hot-end value of 4000 and a cold-end value of 1000 give 3000,
                    ' which is displayed as "3.000".
                    out_value = out_value - out_value2
                    TextBox_r.Text = Format((out_value / 1000), "0.000")
                Else
                    '负温度值处理冷端温度
                    find_count = pos_find_count_array(buffer_signal_type) + Int(temp / 10)
                    ' Negative cold-junction temperatures always use a 10-degree step, and Int
                    ' rounds down, so -5 selects the segment one row below zero.
                    If (find_count = find_count_array(buffer_signal_type)) Then
                        '如果是查到断面上的最后1个点，直接输出
                        find_count = find_count_array(buffer_signal_type) - 1
                    End If
                    ' Temperatures below the table's first row are held to index 0.
                    If (find_count < 0) Then find_count = 0
                    ' This is the segment start relative to the zero row, for example -10 for the
                    ' first negative segment.
                    pos_temp = (find_count - pos_find_count_array(buffer_signal_type)) * 10
                    out_value2 = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - pos_temp) / 10
                    out_value = out_value - out_value2
                    TextBox_r.Text = Format((out_value / 1000), "0.000")
                End If
            End If
        Else
            '负温度值处理
            find_count = pos_find_count_array(buffer_signal_type) + Int(temp / 10)
            ' Int rounds down, so -5 lands on the segment -10..0 and -15 on -20..-10.
            ' Temperatures below the table start are held to its first segment.
            If (find_count < 0) Then find_count = 0
            ' The segment's start temperature is 10 * find_count - start_temp_array / 10, the same
            ' expression r_mv_change_temp uses to turn an index back into degrees.
            out_value = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - 10 * find_count + start_temp_array(buffer_signal_type) / 10) / 10
            '换算显示
            If (buffer_signal_type < 11) Then
                ' A resistance result is displayed the same way as in the positive branch.
                TextBox_r.Text = Format((out_value / 100), "0.00")
            Else
                '如果是热电偶，求得电压，根据冷端温度再查到冷端电压，两者相差即为测量电压值
                temp = Val(TextBox_col_t.Text)
                ' This is the same cold-junction subtraction as in the positive branch.
                If (temp >= 0) Or (buffer_signal_type = 11) Then
                    temp_buff = temp
                    If (buffer_signal_type = 11) Then
                        temp_buff = temp - 100
                        If (temp_buff < 0) Then temp_buff = 0
                    End If
                    find_count = pos_find_count_array(buffer_signal_type) + temp_buff \ add_temp
                    If (find_count > (find_count_array(buffer_signal_type) - 2)) Then find_count = find_count_array(buffer_signal_type) - 1
                    pos_temp = (find_count - pos_find_count_array(buffer_signal_type)) * add_temp
                    If (buffer_signal_type = 11) Then pos_temp = pos_temp + 100
                    out_value2 = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - pos_temp) / add_temp
                    out_value = out_value - out_value2
                    TextBox_r.Text = Format((out_value / 1000), "0.000")
                Else
                    '热电偶负温度冷端温度处理
                    find_count = pos_find_count_array(buffer_signal_type) + Int(temp / 10)
                    If (find_count = find_count_array(buffer_signal_type)) Then
                        '如果是查到断面上的最后1个点，直接输出
                        find_count = find_count_array(buffer_signal_type) - 1
                    End If
                    If (find_count < 0) Then find_count = 0
                    pos_temp = (find_count - pos_find_count_array(buffer_signal_type)) * 10
                    out_value2 = out_look_table_value_progarm(buffer_signal_type, find_count) + (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count)) * (temp - pos_temp) / 10
                    out_value = out_value - out_value2
                    TextBox_r.Text = Format((out_value / 1000), "0.000")
                End If
            End If
        End If
    End Sub
    '输入电阻电压值，通过转换表输出温度
    Private Sub r_mv_change_temp()
        Dim r_value As Single, r_org As Single, find_count As Long, temp As Single, pos_temp As Long
        Dim add_temp As Integer
        ' The typed value is kept in r_org so the text box can be restored after the offset
        ' lookup.
        r_value = Val(TextBox_r.Text)
        r_org = r_value
        ' For thermocouples, the form is run forward at 0 degrees; the result is the table value
        ' at 0 minus the cold-junction value, and subtracting it from the input shifts the input
        ' onto the table's absolute scale.
        If (buffer_signal_type > 10) Then
            '处理热电偶
            TextBox_t.Text = 0
            temp_change_r_mv()
            r_value = r_value - Val(TextBox_r.Text)
            ' temp_change_r_mv overwrote TextBox_r, so the user's input is written back; TextBox_t
            ' is overwritten again at the end.
            TextBox_r.Text = r_org
        End If
        '电阻转化：100倍
        '电压转化，S型：1000倍，其它型号1000倍，精度一致
        If (buffer_signal_type < 11) Then
            ' This converts the input into table units by the same factors temp_change_r_mv
            ' divides by.
            r_value = r_value * 100
        Else
            r_value = r_value * 1000
        End If
        '查表周期
        If (buffer_signal_type < 11) Or (buffer_signal_type = 12) Then
            add_temp = 10
        Else
            add_temp = 20
        End If
        '判断正负温度，采用不同查表方式
        If (r_value < zero_out_value_array(buffer_signal_type)) Then
            '负温度
            For find_count = 1 To (neg_find_count_array(buffer_signal_type) - 1)
                ' The negative part of every table uses 10-degree rows, whatever step the type
                ' uses above zero.
                add_temp = 10
                ' The scan stops at the first entry at or above the value and interpolates back
                ' toward the previous entry, so the fraction added to that entry's temperature is
                ' zero or negative.
                If (r_value <= out_look_table_value_progarm(buffer_signal_type, find_count)) Then
                    ' The entry's temperature is find_count * 10 - start_temp_array / 10; the
                    ' difference from the entry is converted to degrees using the slope of the
                    ' segment below it.
                    temp = (find_count * add_temp - start_temp_array(buffer_signal_type) / 10) + (r_value - out_look_table_value_progarm(buffer_signal_type, find_count)) * add_temp / (out_look_table_value_progarm(buffer_signal_type, find_count) - out_look_table_value_progarm(buffer_signal_type, find_count - 1&))
                    Exit For
                End If
            Next
        Else
            '正温度
            For find_count = pos_find_count_array(buffer_signal_type) To (find_count_array(buffer_signal_type) - 1)
                ' The loop stops at the first segment whose upper entry reaches the value, or at
                ' the last index, so values above the table are placed on the final segment.
                If (find_count = (find_count_array(buffer_signal_type) - 1)) Or (r_value <= out_look_table_value_progarm(buffer_signal_type, (find_count + 1&))) Then
                    temp = (find_count - pos_find_count_array(buffer_signal_type)) * add_temp + (r_value - out_look_table_value_progarm(buffer_signal_type, find_count)) * add_temp / (out_look_table_value_progarm(buffer_signal_type, find_count + 1&) - out_look_table_value_progarm(buffer_signal_type, find_count))
                    ' B-type indexes count from 100 degrees, so the offset is restored.
                    If (buffer_signal_type = 11) Then temp = temp + 100 ' B型热电偶计算
                    Exit For
                End If
            Next
        End If
        ' If neither loop exits early, temp keeps its initial 0 and "0.00" is shown.
        TextBox_t.Text = Format(temp, "0.00")
    End Sub
    Private Sub temp_change_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting the index raises SelectedIndexChanged, which initialises buffer_signal_type and
        ' the labels and runs a first conversion.
        ComboBox_input_type.SelectedIndex = 1
    End Sub

    Private Sub Button_t_change_r_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_t_change_r.Click
        temp_change_r_mv()
    End Sub

    Private Sub Button_r_change_t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_r_change_t.Click
        r_mv_change_temp()
    End Sub

    Private Sub TextBox_t_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_t.KeyPress
        ' Only digits, backspace, minus and point reach the box; Enter runs the forward
        ' conversion, and every other key is discarded.
        If Char.IsDigit(e.KeyChar) Or (e.KeyChar = Chr(8)) Or (e.KeyChar = "-") Or (e.KeyChar = ".") Then
            '输入的是数字
            e.Handled = False
        ElseIf (e.KeyChar = Chr(13)) Then
            temp_change_r_mv()
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_r_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_r.KeyPress
        If Char.IsDigit(e.KeyChar) Or (e.KeyChar = Chr(8)) Or (e.KeyChar = "-") Or (e.KeyChar = ".") Then
            '输入的是数字
            e.Handled = False
        ElseIf (e.KeyChar = Chr(13)) Then
            ' Enter converts the typed resistance or voltage back to a temperature.
            r_mv_change_temp()
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes this form.
        Me.Close()
    End Sub

End Class
