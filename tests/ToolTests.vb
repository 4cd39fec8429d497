''' <summary>The CRC tool (MODBUSRTU_CRC) and the temperature tool (temp_change), through their own controls.</summary>
Public Class ToolTests
    <Fact>
    Public Sub CrcToolComputesChecksAndRejectsOddDigits()
        Ui.Run(Sub()
                   Dim tool As New MODBUSRTU_CRC()
                   tool.Show()
                   Assert.Equal("01 03 00 0A 00 01", tool.TextBox_cal.Text)
                   tool.Button1.PerformClick()
                   Assert.Equal(" A4 08 ", tool.TextBox1.Text)

                   tool.TextBox_pandan.Text = "01 03 00 0A 00 01 A4 08"
                   tool.Button2.PerformClick()
                   tool.TextBox_pandan.Text = "01 03 00 0A 00 01 A4 09"
                   tool.Button2.PerformClick()
                   tool.TextBox_cal.Text = "01 03 0"
                   tool.Button1.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Ui.Messages.Count = 3))
                   Assert.Equal({"校验码正确", "校验码不对", "请输入正确的十六进制数，用空格和回车隔开。"}, Ui.Messages)
                   tool.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureToolConvertsBothWays()
        Ui.Run(Sub()
                   Dim tool As New temp_change()
                   tool.Show()
                   ' PT100 (index 1, chosen by Load): 100 °C is 138.51 Ω, and back.
                   tool.TextBox_t.Text = "100"
                   tool.Button_t_change_r.PerformClick()
                   Assert.Equal("138.51", tool.TextBox_r.Text)
                   tool.TextBox_t.Text = ""
                   tool.Button_r_change_t.PerformClick()
                   Assert.Equal("100.00", tool.TextBox_t.Text)

                   ' Type K (index 13), cold junction 0 °C: 100 °C is 4.096 mV, and back.
                   tool.ComboBox_input_type.SelectedIndex = 13
                   tool.TextBox_col_t.Text = "0"
                   tool.TextBox_t.Text = "100"
                   tool.Button_t_change_r.PerformClick()
                   Assert.Equal("4.096", tool.TextBox_r.Text)
                   tool.TextBox_t.Text = ""
                   tool.Button_r_change_t.PerformClick()
                   Assert.Equal("100.00", tool.TextBox_t.Text)
                   tool.Close()
               End Sub)
    End Sub
End Class
