Partial Class AG4C
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'GroupBox_C
        '
        Me.GroupBox_C.Name = "GroupBox_C"
        Me.GroupBox_C.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_C.Size = New System.Drawing.Size(265, 245)
        Me.GroupBox_C.TabIndex = 30
        Me.GroupBox_C.TabStop = False
        Me.GroupBox_C.Text = "C相"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Honeydew
        Me.Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label43.Location = New System.Drawing.Point(8, 206)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(139, 20)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "功率因数PFc："
        '
        'TextBox_PFC
        '
        Me.TextBox_PFC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFC.Location = New System.Drawing.Point(160, 201)
        Me.TextBox_PFC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PFC.Name = "TextBox_PFC"
        Me.TextBox_PFC.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_PFC.TabIndex = 30
        Me.TextBox_PFC.Text = "0"
        Me.TextBox_PFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Honeydew
        Me.Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label44.Location = New System.Drawing.Point(8, 172)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(129, 20)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "视在功率Sc："
        '
        'TextBox_SC
        '
        Me.TextBox_SC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SC.Location = New System.Drawing.Point(160, 168)
        Me.TextBox_SC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_SC.Name = "TextBox_SC"
        Me.TextBox_SC.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_SC.TabIndex = 28
        Me.TextBox_SC.Text = "0"
        Me.TextBox_SC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Honeydew
        Me.Label45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label45.Location = New System.Drawing.Point(8, 139)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(129, 20)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "无功功率Qc："
        '
        'TextBox_QC
        '
        Me.TextBox_QC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QC.Location = New System.Drawing.Point(160, 130)
        Me.TextBox_QC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_QC.Name = "TextBox_QC"
        Me.TextBox_QC.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_QC.TabIndex = 26
        Me.TextBox_QC.Text = "0"
        Me.TextBox_QC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Honeydew
        Me.Label46.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label46.Location = New System.Drawing.Point(8, 100)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(129, 20)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "有功功率Pc："
        '
        'TextBox_PC
        '
        Me.TextBox_PC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PC.Location = New System.Drawing.Point(160, 89)
        Me.TextBox_PC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PC.Name = "TextBox_PC"
        Me.TextBox_PC.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_PC.TabIndex = 24
        Me.TextBox_PC.Text = "0"
        Me.TextBox_PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Honeydew
        Me.Label47.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label47.Location = New System.Drawing.Point(8, 28)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(89, 20)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "电压Vc："
        '
        'TextBox_VC
        '
        Me.TextBox_VC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VC.Location = New System.Drawing.Point(160, 14)
        Me.TextBox_VC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_VC.Name = "TextBox_VC"
        Me.TextBox_VC.Size = New System.Drawing.Size(92, 27)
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
        Me.Label48.Location = New System.Drawing.Point(8, 64)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(89, 20)
        Me.Label48.TabIndex = 21
        Me.Label48.Text = "电流Ic："
        '
        'TextBox_IC
        '
        Me.TextBox_IC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IC.Location = New System.Drawing.Point(160, 50)
        Me.TextBox_IC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_IC.Name = "TextBox_IC"
        Me.TextBox_IC.Size = New System.Drawing.Size(92, 27)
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
        Me.GroupBox_B.Location = New System.Drawing.Point(304, 4)
        Me.GroupBox_B.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_B.Name = "GroupBox_B"
        Me.GroupBox_B.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_B.Size = New System.Drawing.Size(260, 245)
        Me.GroupBox_B.TabIndex = 29
        Me.GroupBox_B.TabStop = False
        Me.GroupBox_B.Text = "B相"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.Location = New System.Drawing.Point(8, 206)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(139, 20)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "功率因数PFb："
        '
        'TextBox_PFB
        '
        Me.TextBox_PFB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFB.Location = New System.Drawing.Point(157, 206)
        Me.TextBox_PFB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PFB.Name = "TextBox_PFB"
        Me.TextBox_PFB.Size = New System.Drawing.Size(92, 27)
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
        Me.Label26.Location = New System.Drawing.Point(8, 172)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(129, 20)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "视在功率Sb："
        '
        'TextBox_SB
        '
        Me.TextBox_SB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SB.Location = New System.Drawing.Point(157, 174)
        Me.TextBox_SB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_SB.Name = "TextBox_SB"
        Me.TextBox_SB.Size = New System.Drawing.Size(92, 27)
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
        Me.Label27.Location = New System.Drawing.Point(8, 138)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 20)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "无功功率Qb："
        '
        'TextBox_QB
        '
        Me.TextBox_QB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QB.Location = New System.Drawing.Point(157, 135)
        Me.TextBox_QB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_QB.Name = "TextBox_QB"
        Me.TextBox_QB.Size = New System.Drawing.Size(92, 27)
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
        Me.Label28.Location = New System.Drawing.Point(8, 99)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(129, 20)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "有功功率Pb："
        '
        'TextBox_PB
        '
        Me.TextBox_PB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PB.Location = New System.Drawing.Point(157, 94)
        Me.TextBox_PB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PB.Name = "TextBox_PB"
        Me.TextBox_PB.Size = New System.Drawing.Size(92, 27)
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
        Me.Label3.Location = New System.Drawing.Point(8, 28)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "电压Vb："
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(8, 65)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(89, 20)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "电流Ib："
        '
        'TextBox_VB
        '
        Me.TextBox_VB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VB.Location = New System.Drawing.Point(157, 19)
        Me.TextBox_VB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_VB.Name = "TextBox_VB"
        Me.TextBox_VB.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_VB.TabIndex = 24
        Me.TextBox_VB.Text = "0"
        Me.TextBox_VB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_IB
        '
        Me.TextBox_IB.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IB.Location = New System.Drawing.Point(157, 58)
        Me.TextBox_IB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_IB.Name = "TextBox_IB"
        Me.TextBox_IB.Size = New System.Drawing.Size(92, 27)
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
        Me.GroupBox_A.Location = New System.Drawing.Point(15, 4)
        Me.GroupBox_A.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_A.Size = New System.Drawing.Size(281, 245)
        Me.GroupBox_A.TabIndex = 28
        Me.GroupBox_A.TabStop = False
        Me.GroupBox_A.Text = "A相"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Honeydew
        Me.Label24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.Location = New System.Drawing.Point(8, 206)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 20)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "功率因数PFa："
        '
        'TextBox_PFA
        '
        Me.TextBox_PFA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PFA.Location = New System.Drawing.Point(168, 205)
        Me.TextBox_PFA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PFA.Name = "TextBox_PFA"
        Me.TextBox_PFA.Size = New System.Drawing.Size(92, 27)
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
        Me.Label23.Location = New System.Drawing.Point(8, 174)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 20)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "视在功率Sa："
        '
        'TextBox_SA
        '
        Me.TextBox_SA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_SA.Location = New System.Drawing.Point(168, 172)
        Me.TextBox_SA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_SA.Name = "TextBox_SA"
        Me.TextBox_SA.Size = New System.Drawing.Size(92, 27)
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
        Me.Label22.Location = New System.Drawing.Point(8, 138)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(129, 20)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "无功功率Qa："
        '
        'TextBox_QA
        '
        Me.TextBox_QA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_QA.Location = New System.Drawing.Point(168, 134)
        Me.TextBox_QA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_QA.Name = "TextBox_QA"
        Me.TextBox_QA.Size = New System.Drawing.Size(92, 27)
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
        Me.Label21.Location = New System.Drawing.Point(8, 99)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(129, 20)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "有功功率Pa："
        '
        'TextBox_PA
        '
        Me.TextBox_PA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_PA.Location = New System.Drawing.Point(168, 92)
        Me.TextBox_PA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_PA.Name = "TextBox_PA"
        Me.TextBox_PA.Size = New System.Drawing.Size(92, 27)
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
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "电压Va："
        '
        'TextBox_VA
        '
        Me.TextBox_VA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_VA.Location = New System.Drawing.Point(168, 18)
        Me.TextBox_VA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_VA.Name = "TextBox_VA"
        Me.TextBox_VA.Size = New System.Drawing.Size(92, 27)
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
        Me.Label2.Location = New System.Drawing.Point(8, 62)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 20)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "电流Ia："
        '
        'TextBox_IA
        '
        Me.TextBox_IA.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_IA.Location = New System.Drawing.Point(168, 56)
        Me.TextBox_IA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_IA.Name = "TextBox_IA"
        Me.TextBox_IA.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_IA.TabIndex = 22
        Me.TextBox_IA.Text = "0"
        Me.TextBox_IA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_display
        '
        Me.GroupBox_display.Controls.Add(Me.RadioButton_dt)
        Me.GroupBox_display.Controls.Add(Me.RadioButton_jt)
        Me.GroupBox_display.Location = New System.Drawing.Point(499, 272)
        Me.GroupBox_display.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_display.Name = "GroupBox_display"
        Me.GroupBox_display.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_display.Size = New System.Drawing.Size(111, 76)
        Me.GroupBox_display.TabIndex = 27
        Me.GroupBox_display.TabStop = False
        Me.GroupBox_display.Text = "显示"
        '
        'RadioButton_dt
        '
        Me.RadioButton_dt.AutoSize = True
        Me.RadioButton_dt.Checked = True
        Me.RadioButton_dt.Location = New System.Drawing.Point(21, 49)
        Me.RadioButton_dt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_dt.Name = "RadioButton_dt"
        Me.RadioButton_dt.Size = New System.Drawing.Size(70, 24)
        Me.RadioButton_dt.TabIndex = 23
        Me.RadioButton_dt.TabStop = True
        Me.RadioButton_dt.Text = "动态"
        Me.RadioButton_dt.UseVisualStyleBackColor = True
        '
        'RadioButton_jt
        '
        Me.RadioButton_jt.AutoSize = True
        Me.RadioButton_jt.Location = New System.Drawing.Point(21, 20)
        Me.RadioButton_jt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_jt.Name = "RadioButton_jt"
        Me.RadioButton_jt.Size = New System.Drawing.Size(70, 24)
        Me.RadioButton_jt.TabIndex = 22
        Me.RadioButton_jt.Text = "静态"
        Me.RadioButton_jt.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_sendtime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox_sendtime)
        Me.GroupBox2.Location = New System.Drawing.Point(625, 272)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(168, 76)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "发送周期："
        Me.GroupBox2.Visible = False
        '
        'CheckBox_sendtime
        '
        Me.CheckBox_sendtime.AutoSize = True
        Me.CheckBox_sendtime.Location = New System.Drawing.Point(15, 41)
        Me.CheckBox_sendtime.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox_sendtime.Name = "CheckBox_sendtime"
        Me.CheckBox_sendtime.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox_sendtime.TabIndex = 28
        Me.CheckBox_sendtime.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(128, 40)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 20)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "mS"
        '
        'TextBox_sendtime
        '
        Me.TextBox_sendtime.Location = New System.Drawing.Point(43, 32)
        Me.TextBox_sendtime.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_sendtime.Name = "TextBox_sendtime"
        Me.TextBox_sendtime.Size = New System.Drawing.Size(71, 30)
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
        Me.Label4.Location = New System.Drawing.Point(11, 276)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 20)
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
        Me.TabPage2.Location = New System.Drawing.Point(4, 30)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1225, 555)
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
        Me.GroupBox_QC.Location = New System.Drawing.Point(976, 185)
        Me.GroupBox_QC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_QC.Name = "GroupBox_QC"
        Me.GroupBox_QC.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_QC.Size = New System.Drawing.Size(181, 176)
        Me.GroupBox_QC.TabIndex = 29
        Me.GroupBox_QC.TabStop = False
        Me.GroupBox_QC.Text = "C相无功功率:"
        Me.GroupBox_QC.Visible = False
        '
        'TextBox_avgqc
        '
        Me.TextBox_avgqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqc.Location = New System.Drawing.Point(80, 128)
        Me.TextBox_avgqc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgqc.Name = "TextBox_avgqc"
        Me.TextBox_avgqc.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgqc.TabIndex = 13
        Me.TextBox_avgqc.Text = "0"
        Me.TextBox_avgqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Honeydew
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(8, 131)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 18)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "平均值："
        '
        'TextBox_minqc
        '
        Me.TextBox_minqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqc.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minqc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minqc.Name = "TextBox_minqc"
        Me.TextBox_minqc.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minqc.TabIndex = 11
        Me.TextBox_minqc.Text = "0"
        Me.TextBox_minqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Honeydew
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(8, 84)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 18)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "最小值："
        '
        'TextBox_maxqc
        '
        Me.TextBox_maxqc.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqc.Location = New System.Drawing.Point(80, 35)
        Me.TextBox_maxqc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxqc.Name = "TextBox_maxqc"
        Me.TextBox_maxqc.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxqc.TabIndex = 9
        Me.TextBox_maxqc.Text = "0"
        Me.TextBox_maxqc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Honeydew
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(8, 39)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_QB.Location = New System.Drawing.Point(779, 188)
        Me.GroupBox_QB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_QB.Name = "GroupBox_QB"
        Me.GroupBox_QB.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_QB.Size = New System.Drawing.Size(183, 174)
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
        Me.GroupBox19.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(223, 185)
        Me.GroupBox19.TabIndex = 14
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "A相电流"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(96, 130)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(92, 27)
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
        Me.Label82.Location = New System.Drawing.Point(8, 131)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(89, 20)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "平均值："
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(96, 82)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(92, 27)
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
        Me.Label83.Location = New System.Drawing.Point(8, 84)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(89, 20)
        Me.Label83.TabIndex = 10
        Me.Label83.Text = "最小值："
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(96, 38)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(92, 27)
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
        Me.Label84.Location = New System.Drawing.Point(8, 39)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(89, 20)
        Me.Label84.TabIndex = 8
        Me.Label84.Text = "最大值："
        '
        'TextBox_avgqb
        '
        Me.TextBox_avgqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqb.Location = New System.Drawing.Point(83, 128)
        Me.TextBox_avgqb.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgqb.Name = "TextBox_avgqb"
        Me.TextBox_avgqb.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgqb.TabIndex = 13
        Me.TextBox_avgqb.Text = "0"
        Me.TextBox_avgqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Honeydew
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(8, 131)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(80, 18)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "平均值："
        '
        'TextBox_minqb
        '
        Me.TextBox_minqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqb.Location = New System.Drawing.Point(83, 80)
        Me.TextBox_minqb.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minqb.Name = "TextBox_minqb"
        Me.TextBox_minqb.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minqb.TabIndex = 11
        Me.TextBox_minqb.Text = "0"
        Me.TextBox_minqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Honeydew
        Me.Label86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(8, 84)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(80, 18)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "最小值："
        '
        'TextBox_maxqb
        '
        Me.TextBox_maxqb.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_maxqb.Location = New System.Drawing.Point(83, 35)
        Me.TextBox_maxqb.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_maxqb.Name = "TextBox_maxqb"
        Me.TextBox_maxqb.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_maxqb.TabIndex = 9
        Me.TextBox_maxqb.Text = "0"
        Me.TextBox_maxqb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Honeydew
        Me.Label87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(8, 39)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(80, 18)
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
        Me.GroupBox_QA.Location = New System.Drawing.Point(584, 188)
        Me.GroupBox_QA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_QA.Name = "GroupBox_QA"
        Me.GroupBox_QA.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_QA.Size = New System.Drawing.Size(176, 174)
        Me.GroupBox_QA.TabIndex = 27
        Me.GroupBox_QA.TabStop = False
        Me.GroupBox_QA.Text = "A相无功功率:"
        Me.GroupBox_QA.Visible = False
        '
        'TextBox_avgqa
        '
        Me.TextBox_avgqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_avgqa.Location = New System.Drawing.Point(80, 128)
        Me.TextBox_avgqa.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_avgqa.Name = "TextBox_avgqa"
        Me.TextBox_avgqa.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_avgqa.TabIndex = 13
        Me.TextBox_avgqa.Text = "0"
        Me.TextBox_avgqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Honeydew
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(8, 131)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(80, 18)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "平均值："
        '
        'TextBox_minqa
        '
        Me.TextBox_minqa.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_minqa.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_minqa.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_minqa.Name = "TextBox_minqa"
        Me.TextBox_minqa.Size = New System.Drawing.Size(92, 27)
        Me.TextBox_minqa.TabIndex = 11
        Me.TextBox_minqa.Text = "0"
        Me.TextBox_minqa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Honeydew
        Me.Label89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(8, 84)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
    End Sub

End Class
