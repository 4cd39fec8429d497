Partial Class ZP08
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZP08))
        Me.TextBox_F7.Name = "TextBox_F7"
        Me.TextBox_F7.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F7.TabIndex = 22
        Me.TextBox_F7.Text = "0"
        Me.TextBox_F7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F7.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label141)
        Me.GroupBox21.Controls.Add(Me.TextBox76)
        Me.GroupBox21.Controls.Add(Me.Label_F21)
        Me.GroupBox21.Controls.Add(Me.TextBox_F21)
        Me.GroupBox21.Controls.Add(Me.Label_F16)
        Me.GroupBox21.Controls.Add(Me.TextBox_F16)
        Me.GroupBox21.Controls.Add(Me.Label_F11)
        Me.GroupBox21.Controls.Add(Me.TextBox_F11)
        Me.GroupBox21.Controls.Add(Me.Label_F1)
        Me.GroupBox21.Controls.Add(Me.TextBox_F1)
        Me.GroupBox21.Controls.Add(Me.Label_F6)
        Me.GroupBox21.Controls.Add(Me.TextBox_F6)
        Me.GroupBox21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox21.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(152, 196)
        Me.GroupBox21.TabIndex = 29
        Me.GroupBox21.TabStop = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Honeydew
        Me.Label141.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label141.Location = New System.Drawing.Point(6, 168)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(48, 16)
        Me.Label141.TabIndex = 29
        Me.Label141.Text = "Vb9："
        Me.Label141.Visible = False
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(68, 168)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(70, 23)
        Me.TextBox76.TabIndex = 30
        Me.TextBox76.Text = "0"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox76.Visible = False
        '
        'Label_F21
        '
        Me.Label_F21.AutoSize = True
        Me.Label_F21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F21.Location = New System.Drawing.Point(6, 141)
        Me.Label_F21.Name = "Label_F21"
        Me.Label_F21.Size = New System.Drawing.Size(48, 16)
        Me.Label_F21.TabIndex = 27
        Me.Label_F21.Text = "F21："
        Me.Label_F21.Visible = False
        '
        'TextBox_F21
        '
        Me.TextBox_F21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F21.Location = New System.Drawing.Point(68, 141)
        Me.TextBox_F21.Name = "TextBox_F21"
        Me.TextBox_F21.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F21.TabIndex = 28
        Me.TextBox_F21.Text = "0"
        Me.TextBox_F21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F21.Visible = False
        '
        'Label_F16
        '
        Me.Label_F16.AutoSize = True
        Me.Label_F16.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F16.Location = New System.Drawing.Point(6, 111)
        Me.Label_F16.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Label_F16.Name = "Label_F16"
        Me.Label_F16.Size = New System.Drawing.Size(48, 16)
        Me.Label_F16.TabIndex = 25
        Me.Label_F16.Text = "F16："
        Me.Label_F16.Visible = False
        '
        'TextBox_F16
        '
        Me.TextBox_F16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F16.Location = New System.Drawing.Point(68, 111)
        Me.TextBox_F16.Name = "TextBox_F16"
        Me.TextBox_F16.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F16.TabIndex = 26
        Me.TextBox_F16.Text = "0"
        Me.TextBox_F16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F16.Visible = False
        '
        'Label_F11
        '
        Me.Label_F11.AutoSize = True
        Me.Label_F11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F11.Location = New System.Drawing.Point(6, 79)
        Me.Label_F11.Name = "Label_F11"
        Me.Label_F11.Size = New System.Drawing.Size(48, 16)
        Me.Label_F11.TabIndex = 23
        Me.Label_F11.Text = "F11："
        Me.Label_F11.Visible = False
        '
        'TextBox_F11
        '
        Me.TextBox_F11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F11.Location = New System.Drawing.Point(68, 80)
        Me.TextBox_F11.Name = "TextBox_F11"
        Me.TextBox_F11.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F11.TabIndex = 24
        Me.TextBox_F11.Text = "0"
        Me.TextBox_F11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_F11.Visible = False
        '
        'Label_F1
        '
        Me.Label_F1.AutoSize = True
        Me.Label_F1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F1.Location = New System.Drawing.Point(6, 20)
        Me.Label_F1.Name = "Label_F1"
        Me.Label_F1.Size = New System.Drawing.Size(40, 16)
        Me.Label_F1.TabIndex = 7
        Me.Label_F1.Text = "F1："
        '
        'TextBox_F1
        '
        Me.TextBox_F1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F1.Location = New System.Drawing.Point(68, 20)
        Me.TextBox_F1.Name = "TextBox_F1"
        Me.TextBox_F1.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F1.TabIndex = 8
        Me.TextBox_F1.Text = "0"
        Me.TextBox_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_F6
        '
        Me.Label_F6.AutoSize = True
        Me.Label_F6.BackColor = System.Drawing.Color.Honeydew
        Me.Label_F6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_F6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_F6.Location = New System.Drawing.Point(6, 47)
        Me.Label_F6.Name = "Label_F6"
        Me.Label_F6.Size = New System.Drawing.Size(40, 16)
        Me.Label_F6.TabIndex = 21
        Me.Label_F6.Text = "F6："
        '
        'TextBox_F6
        '
        Me.TextBox_F6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_F6.Location = New System.Drawing.Point(68, 47)
        Me.TextBox_F6.Name = "TextBox_F6"
        Me.TextBox_F6.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_F6.TabIndex = 22
        Me.TextBox_F6.Text = "0"
        Me.TextBox_F6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZP08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1187, 610)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ZP08"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "8路直流采集器"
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
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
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
