Partial Class AG4C
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AG4C))
        Me.TabPage3.Controls.Add(Me.TextBox_error_count)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.TextBox_receive_count)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.TextBox_send_count)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.RichTextBox_receive)
        Me.TabPage3.Location = New System.Drawing.Point(4, 30)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1225, 555)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "通讯检验"
        '
        'Button_display_receive
        '
        Me.Button_display_receive.Location = New System.Drawing.Point(377, 49)
        Me.Button_display_receive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_display_receive.Name = "Button_display_receive"
        Me.Button_display_receive.Size = New System.Drawing.Size(149, 29)
        Me.Button_display_receive.TabIndex = 34
        Me.Button_display_receive.Text = "显示接收区"
        Me.Button_display_receive.UseVisualStyleBackColor = True
        Me.Button_display_receive.Visible = False
        '
        'Button_save_receive
        '
        Me.Button_save_receive.Location = New System.Drawing.Point(543, 49)
        Me.Button_save_receive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_save_receive.Name = "Button_save_receive"
        Me.Button_save_receive.Size = New System.Drawing.Size(149, 29)
        Me.Button_save_receive.TabIndex = 33
        Me.Button_save_receive.Text = "数据保存"
        Me.Button_save_receive.UseVisualStyleBackColor = True
        Me.Button_save_receive.Visible = False
        '
        'Button_receive_box
        '
        Me.Button_receive_box.Location = New System.Drawing.Point(20, 49)
        Me.Button_receive_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_receive_box.Name = "Button_receive_box"
        Me.Button_receive_box.Size = New System.Drawing.Size(149, 29)
        Me.Button_receive_box.TabIndex = 32
        Me.Button_receive_box.Text = "清空接收区"
        Me.Button_receive_box.UseVisualStyleBackColor = True
        Me.Button_receive_box.Visible = False
        '
        'Button_clr_count
        '
        Me.Button_clr_count.Location = New System.Drawing.Point(199, 49)
        Me.Button_clr_count.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_clr_count.Name = "Button_clr_count"
        Me.Button_clr_count.Size = New System.Drawing.Size(149, 29)
        Me.Button_clr_count.TabIndex = 31
        Me.Button_clr_count.Text = "清空计数"
        Me.Button_clr_count.UseVisualStyleBackColor = True
        '
        'TextBox_error_count
        '
        Me.TextBox_error_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_error_count.Location = New System.Drawing.Point(604, 11)
        Me.TextBox_error_count.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_error_count.Name = "TextBox_error_count"
        Me.TextBox_error_count.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_error_count.TabIndex = 30
        Me.TextBox_error_count.Text = "0"
        Me.TextBox_error_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Honeydew
        Me.Label18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(481, 18)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(109, 20)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "错误次数："
        '
        'TextBox_receive_count
        '
        Me.TextBox_receive_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_receive_count.Location = New System.Drawing.Point(375, 11)
        Me.TextBox_receive_count.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_receive_count.Name = "TextBox_receive_count"
        Me.TextBox_receive_count.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_receive_count.TabIndex = 28
        Me.TextBox_receive_count.Text = "0"
        Me.TextBox_receive_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Honeydew
        Me.Label19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(251, 18)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 20)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "接收次数："
        '
        'TextBox_send_count
        '
        Me.TextBox_send_count.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_send_count.Location = New System.Drawing.Point(128, 11)
        Me.TextBox_send_count.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_send_count.Name = "TextBox_send_count"
        Me.TextBox_send_count.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_send_count.TabIndex = 26
        Me.TextBox_send_count.Text = "0"
        Me.TextBox_send_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Honeydew
        Me.Label20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(13, 18)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 20)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "发送次数："
        '
        'RichTextBox_receive
        '
        Me.RichTextBox_receive.Location = New System.Drawing.Point(4, 118)
        Me.RichTextBox_receive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RichTextBox_receive.Name = "RichTextBox_receive"
        Me.RichTextBox_receive.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox_receive.Size = New System.Drawing.Size(696, 212)
        Me.RichTextBox_receive.TabIndex = 0
        Me.RichTextBox_receive.Text = ""
        Me.RichTextBox_receive.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Honeydew
        Me.Button7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(711, 498)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(106, 29)
        Me.Button7.TabIndex = 56
        Me.Button7.Text = "4倍放大"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Honeydew
        Me.Button5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(610, 497)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(93, 29)
        Me.Button5.TabIndex = 55
        Me.Button5.Text = "2倍放大"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Honeydew
        Me.Button6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(479, 497)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(111, 29)
        Me.Button6.TabIndex = 54
        Me.Button6.Text = "1倍放大"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'AG4C
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1233, 595)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "AG4C"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "三相智能电量仪"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox_ALL.ResumeLayout(False)
        Me.GroupBox_ALL.PerformLayout()
        Me.GroupBox_C.ResumeLayout(False)
        Me.GroupBox_C.PerformLayout()
        Me.GroupBox_B.ResumeLayout(False)
        Me.GroupBox_B.PerformLayout()
        Me.GroupBox_A.ResumeLayout(False)
        Me.GroupBox_A.PerformLayout()
        Me.GroupBox_display.ResumeLayout(False)
        Me.GroupBox_display.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox_QC.ResumeLayout(False)
        Me.GroupBox_QC.PerformLayout()
        Me.GroupBox_QB.ResumeLayout(False)
        Me.GroupBox_QB.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox_QA.ResumeLayout(False)
        Me.GroupBox_QA.PerformLayout()
        Me.GroupBox_PC.ResumeLayout(False)
        Me.GroupBox_PC.PerformLayout()
        Me.GroupBox_PB.ResumeLayout(False)
        Me.GroupBox_PB.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox_PA.ResumeLayout(False)
        Me.GroupBox_PA.PerformLayout()
        Me.GroupBox_VC.ResumeLayout(False)
        Me.GroupBox_VC.PerformLayout()
        Me.GroupBox_F.ResumeLayout(False)
        Me.GroupBox_F.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_PF.ResumeLayout(False)
        Me.GroupBox_PF.PerformLayout()
        Me.GroupBox_S.ResumeLayout(False)
        Me.GroupBox_S.PerformLayout()
        Me.GroupBox_VB.ResumeLayout(False)
        Me.GroupBox_VB.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox_Q.ResumeLayout(False)
        Me.GroupBox_Q.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox_VA.ResumeLayout(False)
        Me.GroupBox_VA.PerformLayout()
        Me.GroupBox_P.ResumeLayout(False)
        Me.GroupBox_P.PerformLayout()
        Me.GroupBox_IC.ResumeLayout(False)
        Me.GroupBox_IC.PerformLayout()
        Me.GroupBox_IB.ResumeLayout(False)
        Me.GroupBox_IB.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_IA.ResumeLayout(False)
        Me.GroupBox_IA.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
