Partial Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DUL24X_V2))
        Label_F21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label_F21.ForeColor = System.Drawing.SystemColors.InfoText
        Label_F21.Location = New System.Drawing.Point(8, 176)
        Label_F21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_F21.Name = "Label_F21"
        Label_F21.Size = New System.Drawing.Size(59, 20)
        Label_F21.TabIndex = 27
        Label_F21.Text = "F21："
        Label_F21.Visible = False
        TextBox_F21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_F21.Location = New System.Drawing.Point(91, 176)
        TextBox_F21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_F21.Name = "TextBox_F21"
        TextBox_F21.Size = New System.Drawing.Size(92, 27)
        TextBox_F21.TabIndex = 28
        TextBox_F21.Text = "0"
        TextBox_F21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox_F21.Visible = False
        Label_F16.AutoSize = True
        Label_F16.BackColor = System.Drawing.Color.Honeydew
        Label_F16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label_F16.ForeColor = System.Drawing.SystemColors.InfoText
        Label_F16.Location = New System.Drawing.Point(8, 139)
        Label_F16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_F16.MaximumSize = New System.Drawing.Size(0, 84)
        Label_F16.Name = "Label_F16"
        Label_F16.Size = New System.Drawing.Size(59, 20)
        Label_F16.TabIndex = 25
        Label_F16.Text = "F16："
        Label_F16.Visible = False
        TextBox_F16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_F16.Location = New System.Drawing.Point(91, 139)
        TextBox_F16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_F16.Name = "TextBox_F16"
        TextBox_F16.Size = New System.Drawing.Size(92, 27)
        TextBox_F16.TabIndex = 26
        TextBox_F16.Text = "0"
        TextBox_F16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox_F16.Visible = False
        Label_F11.AutoSize = True
        Label_F11.BackColor = System.Drawing.Color.Honeydew
        Label_F11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label_F11.ForeColor = System.Drawing.SystemColors.InfoText
        Label_F11.Location = New System.Drawing.Point(8, 99)
        Label_F11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_F11.Name = "Label_F11"
        Label_F11.Size = New System.Drawing.Size(59, 20)
        Label_F11.TabIndex = 23
        Label_F11.Text = "F11："
        Label_F11.Visible = False
        TextBox_F11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_F11.Location = New System.Drawing.Point(91, 100)
        TextBox_F11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_F11.Name = "TextBox_F11"
        TextBox_F11.Size = New System.Drawing.Size(92, 27)
        TextBox_F11.TabIndex = 24
        TextBox_F11.Text = "0"
        TextBox_F11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox_F11.Visible = False
        Label_F1.AutoSize = True
        Label_F1.BackColor = System.Drawing.Color.Honeydew
        Label_F1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label_F1.ForeColor = System.Drawing.SystemColors.InfoText
        Label_F1.Location = New System.Drawing.Point(8, 25)
        Label_F1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_F1.Name = "Label_F1"
        Label_F1.Size = New System.Drawing.Size(49, 20)
        Label_F1.TabIndex = 7
        Label_F1.Text = "F1："
        TextBox_F1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_F1.Location = New System.Drawing.Point(91, 25)
        TextBox_F1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_F1.Name = "TextBox_F1"
        TextBox_F1.Size = New System.Drawing.Size(92, 27)
        TextBox_F1.TabIndex = 8
        TextBox_F1.Text = "0"
        TextBox_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label_F6.AutoSize = True
        Label_F6.BackColor = System.Drawing.Color.Honeydew
        Label_F6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label_F6.ForeColor = System.Drawing.SystemColors.InfoText
        Label_F6.Location = New System.Drawing.Point(8, 59)
        Label_F6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label_F6.Name = "Label_F6"
        Label_F6.Size = New System.Drawing.Size(49, 20)
        Label_F6.TabIndex = 21
        Label_F6.Text = "F6："
        TextBox_F6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox_F6.Location = New System.Drawing.Point(91, 59)
        TextBox_F6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TextBox_F6.Name = "TextBox_F6"
        TextBox_F6.Size = New System.Drawing.Size(92, 27)
        TextBox_F6.TabIndex = 22
        TextBox_F6.Text = "0"
        TextBox_F6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Button_range_i_zero.BackColor = System.Drawing.Color.Honeydew
        Button_range_i_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button_range_i_zero.Location = New System.Drawing.Point(941, 490)
        Button_range_i_zero.Margin = New System.Windows.Forms.Padding(4)
        Button_range_i_zero.Name = "Button_range_i_zero"
        Button_range_i_zero.Size = New System.Drawing.Size(155, 29)
        Button_range_i_zero.TabIndex = 56
        Button_range_i_zero.Text = "电流量程零点"
        Button_range_i_zero.UseVisualStyleBackColor = False
        Button_range_v_zero.BackColor = System.Drawing.Color.Honeydew
        Button_range_v_zero.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button_range_v_zero.Location = New System.Drawing.Point(764, 490)
        Button_range_v_zero.Margin = New System.Windows.Forms.Padding(4)
        Button_range_v_zero.Name = "Button_range_v_zero"
        Button_range_v_zero.Size = New System.Drawing.Size(155, 29)
        Button_range_v_zero.TabIndex = 55
        Button_range_v_zero.Text = "电压量程零点"
        Button_range_v_zero.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1583, 762)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "DUL24X_V2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "多路变送器"
        Me.TabPage_com.ResumeLayout(False)
        Me.TabPage_com.PerformLayout()
        Me.TabPage_maxmin.ResumeLayout(False)
        Me.TabPage_maxmin.PerformLayout()
        Me.GroupBox_VI24.ResumeLayout(False)
        Me.GroupBox_VI24.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox_VI23.ResumeLayout(False)
        Me.GroupBox_VI23.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox_VI22.ResumeLayout(False)
        Me.GroupBox_VI22.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox_VI21.ResumeLayout(False)
        Me.GroupBox_VI21.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox_VI20.ResumeLayout(False)
        Me.GroupBox_VI20.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox_VI19.ResumeLayout(False)
        Me.GroupBox_VI19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox_VI18.ResumeLayout(False)
        Me.GroupBox_VI18.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox_VI12.ResumeLayout(False)
        Me.GroupBox_VI12.PerformLayout()
        Me.GroupBox_VI11.ResumeLayout(False)
        Me.GroupBox_VI11.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox_VI10.ResumeLayout(False)
        Me.GroupBox_VI10.PerformLayout()
        Me.GroupBox_VI9.ResumeLayout(False)
        Me.GroupBox_VI9.PerformLayout()
        Me.GroupBox_VI8.ResumeLayout(False)
        Me.GroupBox_VI8.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox_VI7.ResumeLayout(False)
        Me.GroupBox_VI7.PerformLayout()
        Me.GroupBox_VI6.ResumeLayout(False)
        Me.GroupBox_VI6.PerformLayout()
        Me.GroupBox_VI17.ResumeLayout(False)
        Me.GroupBox_VI17.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_VI16.ResumeLayout(False)
        Me.GroupBox_VI16.PerformLayout()
        Me.GroupBox_VI15.ResumeLayout(False)
        Me.GroupBox_VI15.PerformLayout()
        Me.GroupBox_VI5.ResumeLayout(False)
        Me.GroupBox_VI5.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox_VI14.ResumeLayout(False)
        Me.GroupBox_VI14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox_VI4.ResumeLayout(False)
        Me.GroupBox_VI4.PerformLayout()
        Me.GroupBox_VI13.ResumeLayout(False)
        Me.GroupBox_VI13.PerformLayout()
        Me.GroupBox_VI3.ResumeLayout(False)
        Me.GroupBox_VI3.PerformLayout()
        Me.GroupBox_VI2.ResumeLayout(False)
        Me.GroupBox_VI2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_VI1.ResumeLayout(False)
        Me.GroupBox_VI1.PerformLayout()
        Me.TabPage_show.ResumeLayout(False)
        Me.TabPage_show.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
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
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_F.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
