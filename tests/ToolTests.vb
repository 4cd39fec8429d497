''' <summary>The CRC tool (MODBUSRTU_CRC) and the temperature tool (temp_change), opened by their main-window toolbar buttons and driven through their own controls.</summary>
Public Class ToolTests
    <Fact>
    Public Sub CrcToolComputesChecksAndRejectsOddDigits()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   ' ToolStripButton_crc shows the form held by Ui.Forms.MODBUSRTU_CRC, which is
                   ' then checked to be visible.
                   Ui.Forms.frmmain.ToolStripButton_crc.PerformClick()
                   Dim tool As MODBUSRTU_CRC = Ui.Forms.MODBUSRTU_CRC
                   Assert.True(tool.Visible)
                   ' The tool opens with a sample frame already typed in.
                   Assert.Equal("01 03 00 0A 00 01", tool.TextBox_cal.Text)
                   tool.Button1.PerformClick()
                   ' The CRC of 01 03 00 0A 00 01 is shown low byte first as A4 08, with a space
                   ' on each side.
                   Assert.Equal(" A4 08 ", tool.TextBox1.Text)

                   tool.TextBox_pandan.Text = "01 03 00 0A 00 01 A4 08"
                   tool.Button2.PerformClick()
                   ' The same frame with its last CRC byte off by one (09) must be reported as
                   ' wrong.
                   tool.TextBox_pandan.Text = "01 03 00 0A 00 01 A4 09"
                   tool.Button2.PerformClick()
                   ' The last group "0" has a single digit, so the input is refused with the
                   ' hex-format message.
                   tool.TextBox_cal.Text = "01 03 0"
                   tool.Button1.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Ui.Messages.Count = 3))
                   ' The three messages must be in click order: correct, wrong, bad input.
                   Assert.Equal({"校验码正确", "校验码不对", "请输入正确的十六进制数，用空格和回车隔开。"}, Ui.Messages)
                   tool.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureToolConvertsBothWays()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Ui.Forms.frmmain.ToolStripButton6.PerformClick()
                   Dim tool As temp_change = Ui.Forms.temp_change
                   Assert.True(tool.Visible)
                   ' PT100 (index 1, chosen by Load): 100 °C is 138.51 Ω, and back.
                   tool.TextBox_t.Text = "100"
                   tool.Button_t_change_r.PerformClick()
                   Assert.Equal("138.51", tool.TextBox_r.Text)
                   ' The temperature box is cleared first so the 100.00 that follows can only come
                   ' from the reverse conversion.
                   tool.TextBox_t.Text = ""
                   tool.Button_r_change_t.PerformClick()
                   Assert.Equal("100.00", tool.TextBox_t.Text)

                   ' Type K (index 13), cold junction 0 °C: 100 °C is 4.096 mV, and back.
                   tool.ComboBox_input_type.SelectedIndex = 13
                   tool.TextBox_col_t.Text = "0"
                   tool.TextBox_t.Text = "100"
                   tool.Button_t_change_r.PerformClick()
                   ' 4.096 mV is the type K value for 100 °C with the cold junction at 0 °C.
                   Assert.Equal("4.096", tool.TextBox_r.Text)
                   tool.TextBox_t.Text = ""
                   tool.Button_r_change_t.PerformClick()
                   Assert.Equal("100.00", tool.TextBox_t.Text)

                   ' Cold junction -5 °C lies on the segment -10..0 (-0.392..0 mV): E(-5) = -0.196 mV,
                   ' so 100 °C gives 4.096 + 0.196, and -50 °C (-1.889 mV) gives -1.889 + 0.196.
                   tool.TextBox_col_t.Text = "-5"
                   tool.TextBox_t.Text = "100"
                   tool.Button_t_change_r.PerformClick()
                   Assert.Equal("4.292", tool.TextBox_r.Text)
                   tool.TextBox_t.Text = ""
                   tool.Button_r_change_t.PerformClick()
                   Assert.Equal("100.00", tool.TextBox_t.Text)
                   tool.TextBox_t.Text = "-50"
                   tool.Button_t_change_r.PerformClick()
                   ' -1.889 + 0.196 = -1.693.
                   Assert.Equal("-1.693", tool.TextBox_r.Text)
                   ' -15 °C lies on the segment -20..-10 (-0.778..-0.392 mV): E(-15) = -0.585 mV.
                   tool.TextBox_t.Text = "-15"
                   tool.Button_t_change_r.PerformClick()
                   ' The midpoint of -0.778 and -0.392 is -0.585, and -0.585 + 0.196 = -0.389.
                   Assert.Equal("-0.389", tool.TextBox_r.Text)
                   tool.TextBox_t.Text = ""
                   tool.Button_r_change_t.PerformClick()
                   ' The reverse conversion removes the same offset and interpolates on the same
                   ' segment, giving -15.00.
                   Assert.Equal("-15.00", tool.TextBox_t.Text)
                   tool.Close()
               End Sub)
    End Sub
End Class
