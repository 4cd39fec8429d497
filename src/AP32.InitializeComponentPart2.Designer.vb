Partial Class AP32
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label47
        '
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "电压V3："
        '
        'TextBox_VC
        '
        Me.TextBox_VC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC.Location = New System.Drawing.Point(120, 10)
        Me.TextBox_VC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_VC.Name = "TextBox_VC"
        Me.TextBox_VC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VC.TabIndex = 8
        Me.TextBox_VC.Text = "0"
        Me.TextBox_VC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Honeydew
        Me.Label48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label48.Location = New System.Drawing.Point(6, 50)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 16)
        Me.Label48.TabIndex = 21
        Me.Label48.Text = "电流I3："
        '
        'TextBox_IC
        '
        Me.TextBox_IC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC.Location = New System.Drawing.Point(120, 40)
        Me.TextBox_IC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_IC.Name = "TextBox_IC"
        Me.TextBox_IC.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IC.TabIndex = 22
        Me.TextBox_IC.Text = "0"
        Me.TextBox_IC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_B
        '
        Me.GroupBox_B.Controls.Add(Me.Label25)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PFB)
        Me.GroupBox_B.Controls.Add(Me.Label26)
        Me.GroupBox_B.Controls.Add(Me.TextBox_SB)
        Me.GroupBox_B.Controls.Add(Me.Label27)
        Me.GroupBox_B.Controls.Add(Me.TextBox_QB)
        Me.GroupBox_B.Controls.Add(Me.Label28)
        Me.GroupBox_B.Controls.Add(Me.TextBox_PB)
        Me.GroupBox_B.Controls.Add(Me.Label3)
        Me.GroupBox_B.Controls.Add(Me.Label30)
        Me.GroupBox_B.Controls.Add(Me.TextBox_VB)
        Me.GroupBox_B.Controls.Add(Me.TextBox_IB)
        Me.GroupBox_B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_B.Location = New System.Drawing.Point(228, 2)
        Me.GroupBox_B.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_B.Size = New System.Drawing.Size(195, 196)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        Me.GroupBox_B.Text = "2路"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.Location = New System.Drawing.Point(6, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "功率因数PF2："
        '
        'TextBox_PFB
        '
        Me.TextBox_PFB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB.Location = New System.Drawing.Point(118, 166)
        Me.TextBox_PFB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_PFB.Name = "TextBox_PFB"
        Me.TextBox_PFB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFB.TabIndex = 30
        Me.TextBox_PFB.Text = "0"
        Me.TextBox_PFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.Label26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label26.Location = New System.Drawing.Point(6, 138)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "视在功率S2："
        '
        'TextBox_SB
        '
        Me.TextBox_SB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB.Location = New System.Drawing.Point(118, 138)
        Me.TextBox_SB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_SB.Name = "TextBox_SB"
        Me.TextBox_SB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SB.TabIndex = 28
        Me.TextBox_SB.Text = "0"
        Me.TextBox_SB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label27.Location = New System.Drawing.Point(6, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 16)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "无功功率Q2："
        '
        'TextBox_QB
        '
        Me.TextBox_QB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB.Location = New System.Drawing.Point(118, 108)
        Me.TextBox_QB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_QB.Name = "TextBox_QB"
        Me.TextBox_QB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QB.TabIndex = 26
        Me.TextBox_QB.Text = "0"
        Me.TextBox_QB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        Me.Label28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(6, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 16)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "有功功率P2："
        '
        'TextBox_PB
        '
        Me.TextBox_PB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB.Location = New System.Drawing.Point(118, 74)
        Me.TextBox_PB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_PB.Name = "TextBox_PB"
        Me.TextBox_PB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PB.TabIndex = 24
        Me.TextBox_PB.Text = "0"
        Me.TextBox_PB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "电压V2："
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(6, 52)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "电流I2："
        '
        'TextBox_VB
        '
        Me.TextBox_VB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB.Location = New System.Drawing.Point(118, 14)
        Me.TextBox_VB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_VB.Name = "TextBox_VB"
        Me.TextBox_VB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VB.TabIndex = 24
        Me.TextBox_VB.Text = "0"
        Me.TextBox_VB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB
        '
        Me.TextBox_IB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB.Location = New System.Drawing.Point(118, 46)
        Me.TextBox_IB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_IB.Name = "TextBox_IB"
        Me.TextBox_IB.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IB.TabIndex = 22
        Me.TextBox_IB.Text = "0"
        Me.TextBox_IB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.Label24)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PFA)
        Me.GroupBox_A.Controls.Add(Me.Label23)
        Me.GroupBox_A.Controls.Add(Me.TextBox_SA)
        Me.GroupBox_A.Controls.Add(Me.Label22)
        Me.GroupBox_A.Controls.Add(Me.TextBox_QA)
        Me.GroupBox_A.Controls.Add(Me.Label21)
        Me.GroupBox_A.Controls.Add(Me.TextBox_PA)
        Me.GroupBox_A.Controls.Add(Me.Label1)
        Me.GroupBox_A.Controls.Add(Me.TextBox_VA)
        Me.GroupBox_A.Controls.Add(Me.Label2)
        Me.GroupBox_A.Controls.Add(Me.TextBox_IA)
        Me.GroupBox_A.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox_A.Location = New System.Drawing.Point(10, 2)
        Me.GroupBox_A.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_A.Size = New System.Drawing.Size(211, 196)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        Me.GroupBox_A.Text = "1路"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Honeydew
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.Location = New System.Drawing.Point(6, 166)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 16)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "功率因数PF1："
        '
        'TextBox_PFA
        '
        Me.TextBox_PFA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA.Location = New System.Drawing.Point(126, 164)
        Me.TextBox_PFA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_PFA.Name = "TextBox_PFA"
        Me.TextBox_PFA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PFA.TabIndex = 30
        Me.TextBox_PFA.Text = "0"
        Me.TextBox_PFA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label23.Location = New System.Drawing.Point(6, 138)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "视在功率S1："
        '
        'TextBox_SA
        '
        Me.TextBox_SA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA.Location = New System.Drawing.Point(126, 138)
        Me.TextBox_SA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_SA.Name = "TextBox_SA"
        Me.TextBox_SA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_SA.TabIndex = 28
        Me.TextBox_SA.Text = "0"
        Me.TextBox_SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        Me.Label22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label22.Location = New System.Drawing.Point(6, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "无功功率Q1："
        '
        'TextBox_QA
        '
        Me.TextBox_QA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA.Location = New System.Drawing.Point(126, 106)
        Me.TextBox_QA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_QA.Name = "TextBox_QA"
        Me.TextBox_QA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_QA.TabIndex = 26
        Me.TextBox_QA.Text = "0"
        Me.TextBox_QA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.Location = New System.Drawing.Point(6, 78)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "有功功率P1："
        '
        'TextBox_PA
        '
        Me.TextBox_PA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA.Location = New System.Drawing.Point(126, 74)
        Me.TextBox_PA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_PA.Name = "TextBox_PA"
        Me.TextBox_PA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_PA.TabIndex = 24
        Me.TextBox_PA.Text = "0"
        Me.TextBox_PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "电压V1："
        '
        'TextBox_VA
        '
        Me.TextBox_VA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA.Location = New System.Drawing.Point(126, 14)
        Me.TextBox_VA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_VA.Name = "TextBox_VA"
        Me.TextBox_VA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_VA.TabIndex = 8
        Me.TextBox_VA.Text = "0"
        Me.TextBox_VA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "电流I1："
        '
        'TextBox_IA
        '
        Me.TextBox_IA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA.Location = New System.Drawing.Point(126, 46)
        Me.TextBox_IA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_IA.Name = "TextBox_IA"
        Me.TextBox_IA.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_IA.TabIndex = 22
        Me.TextBox_IA.Text = "0"
        Me.TextBox_IA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(374, 218)
        Me.GroupBox_display.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_display.Name = "GroupBox_display"
        Me.GroupBox_display.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_display.Size = New System.Drawing.Size(82, 62)
        Me.GroupBox_display.TabIndex = 27
        Me.GroupBox_display.TabStop = False
        Me.GroupBox_display.Text = "显示"
        '
        'RadioButton_dt
        '
        Me.RadioButton_dt.AutoSize = True
        Me.RadioButton_dt.Checked = True
        Me.RadioButton_dt.Location = New System.Drawing.Point(16, 38)
        Me.RadioButton_dt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton_dt.Name = "RadioButton_dt"
        Me.RadioButton_dt.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_dt.TabIndex = 23
        Me.RadioButton_dt.TabStop = True
        Me.RadioButton_dt.Text = "动态"
        Me.RadioButton_dt.UseVisualStyleBackColor = True
        '
        'RadioButton_jt
        '
        Me.RadioButton_jt.AutoSize = True
        Me.RadioButton_jt.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton_jt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton_jt.Name = "RadioButton_jt"
        Me.RadioButton_jt.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton_jt.TabIndex = 22
        Me.RadioButton_jt.Text = "静态"
        Me.RadioButton_jt.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(470, 218)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(126, 62)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "发送周期："
        Me.GroupBox2.Visible = False
        '
        'CheckBox_sendtime
        '
        Me.CheckBox_sendtime.AutoSize = True
        Me.CheckBox_sendtime.Location = New System.Drawing.Point(10, 34)
        Me.CheckBox_sendtime.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox_sendtime.Name = "CheckBox_sendtime"
        Me.CheckBox_sendtime.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sendtime.TabIndex = 28
        Me.CheckBox_sendtime.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(96, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(32, 26)
        Me.TextBox_sendtime.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(54, 26)
        Me.TextBox_sendtime.TabIndex = 25
        Me.TextBox_sendtime.Text = "200"
        Me.TextBox_sendtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(8, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "电压量程："
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage2.Controls.Add(Me.GroupBox_QC)
        Me.TabPage2.Controls.Add(Me.GroupBox_QB)
        Me.TabPage2.Controls.Add(Me.GroupBox_QA)
        Me.TabPage2.Controls.Add(Me.GroupBox_PC)
        Me.TabPage2.Controls.Add(Me.GroupBox_PB)
        Me.TabPage2.Controls.Add(Me.GroupBox_PA)
        Me.TabPage2.Controls.Add(Me.GroupBox_VC)
        Me.TabPage2.Controls.Add(Me.GroupBox_F)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox_PF)
        Me.TabPage2.Controls.Add(Me.GroupBox_S)
        Me.TabPage2.Controls.Add(Me.GroupBox_VB)
        Me.TabPage2.Controls.Add(Me.GroupBox_Q)
        Me.TabPage2.Controls.Add(Me.GroupBox_VA)
        Me.TabPage2.Controls.Add(Me.GroupBox_P)
        Me.TabPage2.Controls.Add(Me.GroupBox_IC)
        Me.TabPage2.Controls.Add(Me.Button_clr_zero)
        Me.TabPage2.Controls.Add(Me.GroupBox_IB)
        Me.TabPage2.Controls.Add(Me.GroupBox_IA)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Size = New System.Drawing.Size(918, 440)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "备用"
        '
        'GroupBox_QC
        '
        Me.GroupBox_QC.Controls.Add(Me.TextBox_avgqc)
        Me.GroupBox_QC.Controls.Add(Me.Label58)
        Me.GroupBox_QC.Controls.Add(Me.TextBox_minqc)
        Me.GroupBox_QC.Controls.Add(Me.Label59)
        Me.GroupBox_QC.Controls.Add(Me.TextBox_maxqc)
        Me.GroupBox_QC.Controls.Add(Me.Label60)
        Me.GroupBox_QC.Location = New System.Drawing.Point(732, 148)
        Me.GroupBox_QC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_QC.Name = "GroupBox_QC"
        Me.GroupBox_QC.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_QC.Size = New System.Drawing.Size(136, 142)
        Me.GroupBox_QC.TabIndex = 29
        Me.GroupBox_QC.TabStop = False
        Me.GroupBox_QC.Text = "C相无功功率:"
        Me.GroupBox_QC.Visible = False
        '
        'TextBox_avgqc
        '
        Me.TextBox_avgqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgqc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgqc.Name = "TextBox_avgqc"
        Me.TextBox_avgqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqc.TabIndex = 13
        Me.TextBox_avgqc.Text = "0"
        Me.TextBox_avgqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 106)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(63, 14)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "平均值："
        '
        'TextBox_minqc
        '
        Me.TextBox_minqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minqc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minqc.Name = "TextBox_minqc"
        Me.TextBox_minqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqc.TabIndex = 11
        Me.TextBox_minqc.Text = "0"
        Me.TextBox_minqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(6, 66)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(63, 14)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "最小值："
        '
        'TextBox_maxqc
        '
        Me.TextBox_maxqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxqc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxqc.Name = "TextBox_maxqc"
        Me.TextBox_maxqc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqc.TabIndex = 9
        Me.TextBox_maxqc.Text = "0"
        Me.TextBox_maxqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(6, 30)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 14)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "最大值："
        '
        'GroupBox_QB
        '
        Me.GroupBox_QB.Controls.Add(Me.GroupBox19)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_avgqb)
        Me.GroupBox_QB.Controls.Add(Me.Label85)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_minqb)
        Me.GroupBox_QB.Controls.Add(Me.Label86)
        Me.GroupBox_QB.Controls.Add(Me.TextBox_maxqb)
        Me.GroupBox_QB.Controls.Add(Me.Label87)
        Me.GroupBox_QB.Location = New System.Drawing.Point(584, 150)
        Me.GroupBox_QB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_QB.Name = "GroupBox_QB"
        Me.GroupBox_QB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_QB.Size = New System.Drawing.Size(137, 138)
        Me.GroupBox_QB.TabIndex = 28
        Me.GroupBox_QB.TabStop = False
        Me.GroupBox_QB.Text = "B相无功功率:"
        Me.GroupBox_QB.Visible = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox31)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.TextBox32)
        Me.GroupBox19.Controls.Add(Me.Label83)
        Me.GroupBox19.Controls.Add(Me.TextBox33)
        Me.GroupBox19.Controls.Add(Me.Label84)
        Me.GroupBox19.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox19.Size = New System.Drawing.Size(166, 148)
        Me.GroupBox19.TabIndex = 14
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "A相电流"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(72, 104)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(70, 23)
        Me.TextBox31.TabIndex = 13
        Me.TextBox31.Text = "0"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label82.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label82.Location = New System.Drawing.Point(6, 106)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(72, 16)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "平均值："
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(72, 66)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(70, 23)
        Me.TextBox32.TabIndex = 11
        Me.TextBox32.Text = "0"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label83.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label83.Location = New System.Drawing.Point(6, 66)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(72, 16)
        Me.Label83.TabIndex = 10
        Me.Label83.Text = "最小值："
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(72, 30)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(70, 23)
        Me.TextBox33.TabIndex = 9
        Me.TextBox33.Text = "0"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label84.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label84.Location = New System.Drawing.Point(6, 30)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 16)
        Me.Label84.TabIndex = 8
        Me.Label84.Text = "最大值："
        '
        'TextBox_avgqb
        '
        Me.TextBox_avgqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqb.Location = New System.Drawing.Point(62, 102)
        Me.TextBox_avgqb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgqb.Name = "TextBox_avgqb"
        Me.TextBox_avgqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqb.TabIndex = 13
        Me.TextBox_avgqb.Text = "0"
        Me.TextBox_avgqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(6, 106)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(63, 14)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "平均值："
        '
        'TextBox_minqb
        '
        Me.TextBox_minqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqb.Location = New System.Drawing.Point(62, 64)
        Me.TextBox_minqb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minqb.Name = "TextBox_minqb"
        Me.TextBox_minqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqb.TabIndex = 11
        Me.TextBox_minqb.Text = "0"
        Me.TextBox_minqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(6, 66)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(63, 14)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "最小值："
        '
        'TextBox_maxqb
        '
        Me.TextBox_maxqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqb.Location = New System.Drawing.Point(62, 28)
        Me.TextBox_maxqb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxqb.Name = "TextBox_maxqb"
        Me.TextBox_maxqb.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqb.TabIndex = 9
        Me.TextBox_maxqb.Text = "0"
        Me.TextBox_maxqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(6, 30)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(63, 14)
        Me.Label87.TabIndex = 8
        Me.Label87.Text = "最大值："
        '
        'GroupBox_QA
        '
        Me.GroupBox_QA.Controls.Add(Me.TextBox_avgqa)
        Me.GroupBox_QA.Controls.Add(Me.Label88)
        Me.GroupBox_QA.Controls.Add(Me.TextBox_minqa)
        Me.GroupBox_QA.Controls.Add(Me.Label89)
        Me.GroupBox_QA.Controls.Add(Me.TextBox_maxqa)
        Me.GroupBox_QA.Controls.Add(Me.Label90)
        Me.GroupBox_QA.Location = New System.Drawing.Point(438, 150)
        Me.GroupBox_QA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_QA.Name = "GroupBox_QA"
        Me.GroupBox_QA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_QA.Size = New System.Drawing.Size(132, 138)
        Me.GroupBox_QA.TabIndex = 27
        Me.GroupBox_QA.TabStop = False
        Me.GroupBox_QA.Text = "A相无功功率:"
        Me.GroupBox_QA.Visible = False
        '
        'TextBox_avgqa
        '
        Me.TextBox_avgqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqa.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgqa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgqa.Name = "TextBox_avgqa"
        Me.TextBox_avgqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgqa.TabIndex = 13
        Me.TextBox_avgqa.Text = "0"
        Me.TextBox_avgqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(6, 106)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(63, 14)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "平均值："
        '
        'TextBox_minqa
        '
        Me.TextBox_minqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqa.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minqa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minqa.Name = "TextBox_minqa"
        Me.TextBox_minqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minqa.TabIndex = 11
        Me.TextBox_minqa.Text = "0"
        Me.TextBox_minqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(6, 66)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(63, 14)
        Me.Label89.TabIndex = 10
        Me.Label89.Text = "最小值："
        '
        'TextBox_maxqa
        '
        Me.TextBox_maxqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqa.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxqa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxqa.Name = "TextBox_maxqa"
        Me.TextBox_maxqa.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxqa.TabIndex = 9
        Me.TextBox_maxqa.Text = "0"
        Me.TextBox_maxqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label90.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(6, 30)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(63, 14)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "最大值："
        '
        'GroupBox_PC
        '
        Me.GroupBox_PC.Controls.Add(Me.TextBox_avgpc)
        Me.GroupBox_PC.Controls.Add(Me.Label91)
        Me.GroupBox_PC.Controls.Add(Me.TextBox_minpc)
        Me.GroupBox_PC.Controls.Add(Me.Label92)
        Me.GroupBox_PC.Controls.Add(Me.TextBox_maxpc)
        Me.GroupBox_PC.Controls.Add(Me.Label93)
        Me.GroupBox_PC.Location = New System.Drawing.Point(290, 150)
        Me.GroupBox_PC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PC.Name = "GroupBox_PC"
        Me.GroupBox_PC.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PC.Size = New System.Drawing.Size(136, 138)
        Me.GroupBox_PC.TabIndex = 26
        Me.GroupBox_PC.TabStop = False
        Me.GroupBox_PC.Text = "C相功率功率:"
        Me.GroupBox_PC.Visible = False
        '
        'TextBox_avgpc
        '
        Me.TextBox_avgpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgpc.Location = New System.Drawing.Point(60, 102)
        Me.TextBox_avgpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_avgpc.Name = "TextBox_avgpc"
        Me.TextBox_avgpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_avgpc.TabIndex = 13
        Me.TextBox_avgpc.Text = "0"
        Me.TextBox_avgpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label91.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 106)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(63, 14)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "平均值："
        '
        'TextBox_minpc
        '
        Me.TextBox_minpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minpc.Location = New System.Drawing.Point(60, 64)
        Me.TextBox_minpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_minpc.Name = "TextBox_minpc"
        Me.TextBox_minpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_minpc.TabIndex = 11
        Me.TextBox_minpc.Text = "0"
        Me.TextBox_minpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label92.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(6, 66)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(63, 14)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "最小值："
        '
        'TextBox_maxpc
        '
        Me.TextBox_maxpc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxpc.Location = New System.Drawing.Point(60, 28)
        Me.TextBox_maxpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_maxpc.Name = "TextBox_maxpc"
        Me.TextBox_maxpc.Size = New System.Drawing.Size(70, 23)
        Me.TextBox_maxpc.TabIndex = 9
        Me.TextBox_maxpc.Text = "0"
        Me.TextBox_maxpc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(6, 30)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 14)
        Me.Label93.TabIndex = 8
        Me.Label93.Text = "最大值："
        '
        'GroupBox_PB
        '
        Me.GroupBox_PB.Controls.Add(Me.GroupBox23)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_avgpb)
        Me.GroupBox_PB.Controls.Add(Me.Label97)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_minpb)
        Me.GroupBox_PB.Controls.Add(Me.Label98)
        Me.GroupBox_PB.Controls.Add(Me.TextBox_maxpb)
        Me.GroupBox_PB.Controls.Add(Me.Label99)
        Me.GroupBox_PB.Location = New System.Drawing.Point(144, 150)
        Me.GroupBox_PB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PB.Name = "GroupBox_PB"
        Me.GroupBox_PB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_PB.Size = New System.Drawing.Size(137, 138)
        Me.GroupBox_PB.TabIndex = 25
        Me.GroupBox_PB.TabStop = False
        Me.GroupBox_PB.Text = "B相有功功率:"
        Me.GroupBox_PB.Visible = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox43)
        Me.GroupBox23.Controls.Add(Me.Label94)
        Me.GroupBox23.Controls.Add(Me.TextBox44)
        Me.GroupBox23.Controls.Add(Me.Label95)
        Me.GroupBox23.Controls.Add(Me.TextBox45)
        Me.GroupBox23.Controls.Add(Me.Label96)
        Me.GroupBox23.Location = New System.Drawing.Point(173, 0)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox23.Size = New System.Drawing.Size(166, 148)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "A相电流"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(72, 104)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(70, 23)
        Me.TextBox43.TabIndex = 13
        Me.TextBox43.Text = "0"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Label94.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ActiveCaption
    End Sub
End Class
