<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class temp_change
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(temp_change))
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox_input_type = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_danwei_col_t = New System.Windows.Forms.Label()
        Me.TextBox_col_t = New System.Windows.Forms.TextBox()
        Me.Label_col_t = New System.Windows.Forms.Label()
        Me.Button_r_change_t = New System.Windows.Forms.Button()
        Me.Button_t_change_r = New System.Windows.Forms.Button()
        Me.Label_danwei = New System.Windows.Forms.Label()
        Me.TextBox_r = New System.Windows.Forms.TextBox()
        Me.Label_r = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_t = New System.Windows.Forms.TextBox()
        Me.Label_t = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "输入类型："
        '
        'ComboBox_input_type
        '
        Me.ComboBox_input_type.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_input_type.FormattingEnabled = True
        Me.ComboBox_input_type.Items.AddRange(New Object() {"PT1000", "PT100", "BA1", "BA2", "CU50", "CU53", "定制热电阻1 ", "定制热电阻2", "定制热电阻3", "定制热电阻4 ", "定制热电阻5", "热电偶B(400~1800℃)", "热电偶S(0~1600℃)", "热电偶K(0~1300℃)", "热电偶E(0~1000℃)", "热电偶T(-200~400℃)", "热电偶J(0~1200℃)", "热电偶R(0~1600℃)", "热电偶N(0~1300℃)", "定制热电偶1", "定制热电偶2", "定制热电偶3", "定制热电偶4", "定制热电偶5"})
        Me.ComboBox_input_type.Location = New System.Drawing.Point(124, 20)
        Me.ComboBox_input_type.Name = "ComboBox_input_type"
        Me.ComboBox_input_type.Size = New System.Drawing.Size(202, 24)
        Me.ComboBox_input_type.TabIndex = 66
        Me.ComboBox_input_type.Text = "PT1000"
        Me.ComboBox_input_type.UseWaitCursor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Honeydew
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label_danwei_col_t)
        Me.GroupBox1.Controls.Add(Me.TextBox_col_t)
        Me.GroupBox1.Controls.Add(Me.Label_col_t)
        Me.GroupBox1.Controls.Add(Me.Button_r_change_t)
        Me.GroupBox1.Controls.Add(Me.Button_t_change_r)
        Me.GroupBox1.Controls.Add(Me.Label_danwei)
        Me.GroupBox1.Controls.Add(Me.TextBox_r)
        Me.GroupBox1.Controls.Add(Me.Label_r)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox_t)
        Me.GroupBox1.Controls.Add(Me.Label_t)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.ComboBox_input_type)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 223)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "温度"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(384, 167)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 37)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "退 出"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label_danwei_col_t
        '
        Me.Label_danwei_col_t.AutoSize = True
        Me.Label_danwei_col_t.BackColor = System.Drawing.Color.Honeydew
        Me.Label_danwei_col_t.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_danwei_col_t.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_danwei_col_t.Location = New System.Drawing.Point(447, 71)
        Me.Label_danwei_col_t.Name = "Label_danwei_col_t"
        Me.Label_danwei_col_t.Size = New System.Drawing.Size(24, 16)
        Me.Label_danwei_col_t.TabIndex = 78
        Me.Label_danwei_col_t.Text = "℃"
        '
        'TextBox_col_t
        '
        Me.TextBox_col_t.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_col_t.Location = New System.Drawing.Point(375, 64)
        Me.TextBox_col_t.Name = "TextBox_col_t"
        Me.TextBox_col_t.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_col_t.TabIndex = 77
        Me.TextBox_col_t.Text = "25"
        Me.TextBox_col_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_col_t
        '
        Me.Label_col_t.AutoSize = True
        Me.Label_col_t.BackColor = System.Drawing.Color.Honeydew
        Me.Label_col_t.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_col_t.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_col_t.Location = New System.Drawing.Point(278, 71)
        Me.Label_col_t.Name = "Label_col_t"
        Me.Label_col_t.Size = New System.Drawing.Size(88, 16)
        Me.Label_col_t.TabIndex = 76
        Me.Label_col_t.Text = "冷端温度："
        '
        'Button_r_change_t
        '
        Me.Button_r_change_t.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_r_change_t.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_r_change_t.Location = New System.Drawing.Point(180, 167)
        Me.Button_r_change_t.Name = "Button_r_change_t"
        Me.Button_r_change_t.Size = New System.Drawing.Size(158, 37)
        Me.Button_r_change_t.TabIndex = 75
        Me.Button_r_change_t.Text = "电阻换算成温度"
        Me.Button_r_change_t.UseVisualStyleBackColor = False
        '
        'Button_t_change_r
        '
        Me.Button_t_change_r.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_t_change_r.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_t_change_r.Location = New System.Drawing.Point(27, 167)
        Me.Button_t_change_r.Name = "Button_t_change_r"
        Me.Button_t_change_r.Size = New System.Drawing.Size(128, 37)
        Me.Button_t_change_r.TabIndex = 74
        Me.Button_t_change_r.Text = "温度换算成电阻"
        Me.Button_t_change_r.UseVisualStyleBackColor = False
        '
        'Label_danwei
        '
        Me.Label_danwei.AutoSize = True
        Me.Label_danwei.BackColor = System.Drawing.Color.Honeydew
        Me.Label_danwei.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_danwei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_danwei.Location = New System.Drawing.Point(228, 115)
        Me.Label_danwei.Name = "Label_danwei"
        Me.Label_danwei.Size = New System.Drawing.Size(24, 16)
        Me.Label_danwei.TabIndex = 73
        Me.Label_danwei.Text = "Ω"
        '
        'TextBox_r
        '
        Me.TextBox_r.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_r.Location = New System.Drawing.Point(133, 108)
        Me.TextBox_r.Name = "TextBox_r"
        Me.TextBox_r.Size = New System.Drawing.Size(89, 26)
        Me.TextBox_r.TabIndex = 72
        Me.TextBox_r.Text = "0"
        Me.TextBox_r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_r
        '
        Me.Label_r.AutoSize = True
        Me.Label_r.BackColor = System.Drawing.Color.Honeydew
        Me.Label_r.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_r.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_r.Location = New System.Drawing.Point(9, 115)
        Me.Label_r.Name = "Label_r"
        Me.Label_r.Size = New System.Drawing.Size(120, 16)
        Me.Label_r.TabIndex = 71
        Me.Label_r.Text = "热电阻电阻值："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(228, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "℃"
        '
        'TextBox_t
        '
        Me.TextBox_t.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_t.Location = New System.Drawing.Point(133, 63)
        Me.TextBox_t.Name = "TextBox_t"
        Me.TextBox_t.Size = New System.Drawing.Size(89, 26)
        Me.TextBox_t.TabIndex = 69
        Me.TextBox_t.Text = "0"
        Me.TextBox_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_t
        '
        Me.Label_t.AutoSize = True
        Me.Label_t.BackColor = System.Drawing.Color.Honeydew
        Me.Label_t.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_t.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_t.Location = New System.Drawing.Point(9, 71)
        Me.Label_t.Name = "Label_t"
        Me.Label_t.Size = New System.Drawing.Size(88, 16)
        Me.Label_t.TabIndex = 68
        Me.Label_t.Text = "测量温度："
        '
        'temp_change
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(486, 240)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "temp_change"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "温度转换"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_input_type As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_t As System.Windows.Forms.Label
    Friend WithEvents Label_danwei As System.Windows.Forms.Label
    Friend WithEvents TextBox_r As System.Windows.Forms.TextBox
    Friend WithEvents Label_r As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_t As System.Windows.Forms.TextBox
    Friend WithEvents Button_r_change_t As System.Windows.Forms.Button
    Friend WithEvents Button_t_change_r As System.Windows.Forms.Button
    Friend WithEvents Label_danwei_col_t As System.Windows.Forms.Label
    Friend WithEvents TextBox_col_t As System.Windows.Forms.TextBox
    Friend WithEvents Label_col_t As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
