Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox_WTM_Start2.Text = "0"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(83, 54)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(140, 17)
        Me.Label59.TabIndex = 1277
        Me.Label59.Text = "Vol. To Test (CF):"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label64.Location = New System.Drawing.Point(318, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(154, 18)
        Me.Label64.TabIndex = 1281
        Me.Label64.Text = "*RFD Vol. (CF):"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label65.Location = New System.Drawing.Point(78, 81)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(146, 17)
        Me.Label65.TabIndex = 1278
        Me.Label65.Text = "Calibrated Gamma:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightCyan
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Controls.Add(Me.Label_DGM_Temp_)
        Me.Panel8.Controls.Add(Me.Label_DGM_Temp)
        Me.Panel8.Controls.Add(Me.Label_WTM_Total)
        Me.Panel8.Controls.Add(Me.TextBox_WTM_Gamma)
        Me.Panel8.Controls.Add(Me.Label_Encoder)
        Me.Panel8.Controls.Add(Me.TextBox_Vol2Test)
        Me.Panel8.Controls.Add(Me.Label_DGM_Result)
        Me.Panel8.Controls.Add(Me.Label_1_B)
        Me.Panel8.Controls.Add(Me.Label_Diff)
        Me.Panel8.Controls.Add(Me.Panel24)
        Me.Panel8.Controls.Add(Me.Label_WTM_TC_Avg)
        Me.Panel8.Controls.Add(Me.TextBox_TC_End)
        Me.Panel8.Controls.Add(Me.Label_Gammar_Dif1)
        Me.Panel8.Controls.Add(Me.TextBox_WTM_End)
        Me.Panel8.Controls.Add(Me.Label_Encoder_)
        Me.Panel8.Controls.Add(Me.Label_Audit_Gamma)
        Me.Panel8.Controls.Add(Me.TextBox_TC_Start)
        Me.Panel8.Controls.Add(Me.Label_Audit1_Gamma)
        Me.Panel8.Controls.Add(Me.Label_RFD_Temp)
        Me.Panel8.Controls.Add(Me.Label_DGM_Gamma)
        Me.Panel8.Controls.Add(Me.TextBox_WTM_Start)
        Me.Panel8.Controls.Add(Me.Label_Vol_2_Test)
        Me.Panel8.Controls.Add(Me.Label_RFD_Start)
        Me.Panel8.Controls.Add(Me.Label_Calib_Gamma)
        Me.Panel8.Location = New System.Drawing.Point(0, 88)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(800, 104)
        Me.Panel8.TabIndex = 1327
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(30, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 17)
        Me.Label23.TabIndex = 1274
        Me.Label23.Text = "1 of 3"
        '
        'Label_DGM_Temp_
        '
        Me.Label_DGM_Temp_.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_.Location = New System.Drawing.Point(729, 49)
        Me.Label_DGM_Temp_.Name = "Label_DGM_Temp_"
        Me.Label_DGM_Temp_.Size = New System.Drawing.Size(48, 23)
        Me.Label_DGM_Temp_.TabIndex = 129
        Me.Label_DGM_Temp_.Text = "30"
        Me.Label_DGM_Temp_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp
        '
        Me.Label_DGM_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Temp.Location = New System.Drawing.Point(592, 52)
        Me.Label_DGM_Temp.Name = "Label_DGM_Temp"
        Me.Label_DGM_Temp.Size = New System.Drawing.Size(141, 16)
        Me.Label_DGM_Temp.TabIndex = 65
        Me.Label_DGM_Temp.Text = "DGM Temp.(°F):"
        Me.Label_DGM_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Total
        '
        Me.Label_WTM_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total.Location = New System.Drawing.Point(705, 6)
        Me.Label_WTM_Total.Name = "Label_WTM_Total"
        Me.Label_WTM_Total.Size = New System.Drawing.Size(73, 23)
        Me.Label_WTM_Total.TabIndex = 1273
        Me.Label_WTM_Total.Text = "0"
        Me.Label_WTM_Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Gamma
        '
        Me.TextBox_WTM_Gamma.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma.Location = New System.Drawing.Point(224, 7)
        Me.TextBox_WTM_Gamma.Name = "TextBox_WTM_Gamma"
        Me.TextBox_WTM_Gamma.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_WTM_Gamma.TabIndex = 25
        Me.TextBox_WTM_Gamma.Text = "1"
        '
        'Label_Encoder
        '
        Me.Label_Encoder.AutoSize = True
        Me.Label_Encoder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder.Location = New System.Drawing.Point(473, 53)
        Me.Label_Encoder.Name = "Label_Encoder"
        Me.Label_Encoder.Size = New System.Drawing.Size(31, 17)
        Me.Label_Encoder.TabIndex = 44
        Me.Label_Encoder.Text = "0.0"
        Me.Label_Encoder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vol2Test
        '
        Me.TextBox_Vol2Test.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vol2Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test.Location = New System.Drawing.Point(224, 50)
        Me.TextBox_Vol2Test.Name = "TextBox_Vol2Test"
        Me.TextBox_Vol2Test.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_Vol2Test.TabIndex = 27
        Me.TextBox_Vol2Test.Text = "1"
        '
        'Label_DGM_Result
        '
        Me.Label_DGM_Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result.Location = New System.Drawing.Point(710, 78)
        Me.Label_DGM_Result.Name = "Label_DGM_Result"
        Me.Label_DGM_Result.Size = New System.Drawing.Size(69, 17)
        Me.Label_DGM_Result.TabIndex = 132
        Me.Label_DGM_Result.Text = "Passed"
        Me.Label_DGM_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DGM_Result.Visible = False
        '
        'Label_1_B
        '
        Me.Label_1_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_1_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_B.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_1_B.Location = New System.Drawing.Point(83, 9)
        Me.Label_1_B.Name = "Label_1_B"
        Me.Label_1_B.Size = New System.Drawing.Size(140, 17)
        Me.Label_1_B.TabIndex = 53
        Me.Label_1_B.Text = "*RFD (Gamma):"
        Me.Label_1_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff
        '
        Me.Label_Diff.AutoSize = True
        Me.Label_Diff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff.Location = New System.Drawing.Point(622, 78)
        Me.Label_Diff.Name = "Label_Diff"
        Me.Label_Diff.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff.TabIndex = 131
        Me.Label_Diff.Text = "-?-"
        Me.Label_Diff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Purple
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(193, 76)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(418, 1)
        Me.Panel24.TabIndex = 56
        '
        'Label_WTM_TC_Avg
        '
        Me.Label_WTM_TC_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg.Location = New System.Drawing.Point(729, 29)
        Me.Label_WTM_TC_Avg.Name = "Label_WTM_TC_Avg"
        Me.Label_WTM_TC_Avg.Size = New System.Drawing.Size(48, 23)
        Me.Label_WTM_TC_Avg.TabIndex = 47
        Me.Label_WTM_TC_Avg.Text = "0"
        Me.Label_WTM_TC_Avg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_End
        '
        Me.TextBox_TC_End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End.Location = New System.Drawing.Point(609, 29)
        Me.TextBox_TC_End.Name = "TextBox_TC_End"
        Me.TextBox_TC_End.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_End.TabIndex = 32
        '
        'Label_Gammar_Dif1
        '
        Me.Label_Gammar_Dif1.AutoSize = True
        Me.Label_Gammar_Dif1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gammar_Dif1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gammar_Dif1.Location = New System.Drawing.Point(579, 79)
        Me.Label_Gammar_Dif1.Name = "Label_Gammar_Dif1"
        Me.Label_Gammar_Dif1.Size = New System.Drawing.Size(38, 17)
        Me.Label_Gammar_Dif1.TabIndex = 130
        Me.Label_Gammar_Dif1.Text = "Diff:"
        Me.Label_Gammar_Dif1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_End
        '
        Me.TextBox_WTM_End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End.Location = New System.Drawing.Point(609, 6)
        Me.TextBox_WTM_End.Name = "TextBox_WTM_End"
        Me.TextBox_WTM_End.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End.TabIndex = 31
        '
        'Label_Encoder_
        '
        Me.Label_Encoder_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Encoder_.Location = New System.Drawing.Point(305, 52)
        Me.Label_Encoder_.Name = "Label_Encoder_"
        Me.Label_Encoder_.Size = New System.Drawing.Size(170, 16)
        Me.Label_Encoder_.TabIndex = 33
        Me.Label_Encoder_.Text = "Console Volume (m3):"
        Me.Label_Encoder_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Audit_Gamma
        '
        Me.Label_Audit_Gamma.AutoSize = True
        Me.Label_Audit_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma.Location = New System.Drawing.Point(473, 79)
        Me.Label_Audit_Gamma.Name = "Label_Audit_Gamma"
        Me.Label_Audit_Gamma.Size = New System.Drawing.Size(76, 17)
        Me.Label_Audit_Gamma.TabIndex = 55
        Me.Label_Audit_Gamma.Text = "1.123456"
        Me.Label_Audit_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TC_Start
        '
        Me.TextBox_TC_Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start.Location = New System.Drawing.Point(474, 29)
        Me.TextBox_TC_Start.Name = "TextBox_TC_Start"
        Me.TextBox_TC_Start.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_Start.TabIndex = 29
        '
        'Label_Audit1_Gamma
        '
        Me.Label_Audit1_Gamma.AutoSize = True
        Me.Label_Audit1_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit1_Gamma.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit1_Gamma.Location = New System.Drawing.Point(366, 79)
        Me.Label_Audit1_Gamma.Name = "Label_Audit1_Gamma"
        Me.Label_Audit1_Gamma.Size = New System.Drawing.Size(109, 17)
        Me.Label_Audit1_Gamma.TabIndex = 52
        Me.Label_Audit1_Gamma.Text = "Audit Gamma:"
        Me.Label_Audit1_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RFD_Temp
        '
        Me.Label_RFD_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Temp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Temp.Location = New System.Drawing.Point(318, 29)
        Me.Label_RFD_Temp.Name = "Label_RFD_Temp"
        Me.Label_RFD_Temp.Size = New System.Drawing.Size(156, 18)
        Me.Label_RFD_Temp.TabIndex = 30
        Me.Label_RFD_Temp.Text = "*RFD Temp. (°F):"
        Me.Label_RFD_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma
        '
        Me.Label_DGM_Gamma.AutoSize = True
        Me.Label_DGM_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Gamma.Location = New System.Drawing.Point(221, 79)
        Me.Label_DGM_Gamma.Name = "Label_DGM_Gamma"
        Me.Label_DGM_Gamma.Size = New System.Drawing.Size(76, 17)
        Me.Label_DGM_Gamma.TabIndex = 13
        Me.Label_DGM_Gamma.Text = "1.123456"
        Me.Label_DGM_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_WTM_Start
        '
        Me.TextBox_WTM_Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start.Location = New System.Drawing.Point(474, 6)
        Me.TextBox_WTM_Start.Name = "TextBox_WTM_Start"
        Me.TextBox_WTM_Start.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start.TabIndex = 28
        Me.TextBox_WTM_Start.Text = "0"
        '
        'Label_Vol_2_Test
        '
        Me.Label_Vol_2_Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_2_Test.ForeColor = System.Drawing.Color.Black
        Me.Label_Vol_2_Test.Location = New System.Drawing.Point(83, 52)
        Me.Label_Vol_2_Test.Name = "Label_Vol_2_Test"
        Me.Label_Vol_2_Test.Size = New System.Drawing.Size(140, 17)
        Me.Label_Vol_2_Test.TabIndex = 23
        Me.Label_Vol_2_Test.Text = "Vol. To Test (CF):"
        Me.Label_Vol_2_Test.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RFD_Start
        '
        Me.Label_RFD_Start.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Start.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Start.Location = New System.Drawing.Point(318, 6)
        Me.Label_RFD_Start.Name = "Label_RFD_Start"
        Me.Label_RFD_Start.Size = New System.Drawing.Size(154, 18)
        Me.Label_RFD_Start.TabIndex = 28
        Me.Label_RFD_Start.Text = "*RFD Vol. (CF):"
        Me.Label_RFD_Start.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Calib_Gamma
        '
        Me.Label_Calib_Gamma.AutoSize = True
        Me.Label_Calib_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_Gamma.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Calib_Gamma.Location = New System.Drawing.Point(78, 79)
        Me.Label_Calib_Gamma.Name = "Label_Calib_Gamma"
        Me.Label_Calib_Gamma.Size = New System.Drawing.Size(146, 17)
        Me.Label_Calib_Gamma.TabIndex = 25
        Me.Label_Calib_Gamma.Text = "Calibrated Gamma:"
        Me.Label_Calib_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton_DGM_Use_English
        '
        Me.RadioButton_DGM_Use_English.AutoSize = True
        Me.RadioButton_DGM_Use_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_DGM_Use_English.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_DGM_Use_English.Location = New System.Drawing.Point(180, 51)
        Me.RadioButton_DGM_Use_English.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_DGM_Use_English.Name = "RadioButton_DGM_Use_English"
        Me.RadioButton_DGM_Use_English.Size = New System.Drawing.Size(72, 21)
        Me.RadioButton_DGM_Use_English.TabIndex = 658
        Me.RadioButton_DGM_Use_English.Text = "English"
        Me.RadioButton_DGM_Use_English.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label37.Location = New System.Drawing.Point(734, 68)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 17)
        Me.Label37.TabIndex = 1274
        Me.Label37.Text = "Final"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label22.Location = New System.Drawing.Point(353, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 17)
        Me.Label22.TabIndex = 1271
        Me.Label22.Text = "*RFD"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton_DGM_Use_Metric
        '
        Me.RadioButton_DGM_Use_Metric.AutoSize = True
        Me.RadioButton_DGM_Use_Metric.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_DGM_Use_Metric.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_DGM_Use_Metric.Location = New System.Drawing.Point(255, 51)
        Me.RadioButton_DGM_Use_Metric.Name = "RadioButton_DGM_Use_Metric"
        Me.RadioButton_DGM_Use_Metric.Size = New System.Drawing.Size(64, 21)
        Me.RadioButton_DGM_Use_Metric.TabIndex = 657
        Me.RadioButton_DGM_Use_Metric.Text = "Metric"
        Me.RadioButton_DGM_Use_Metric.UseVisualStyleBackColor = True
        '
        'PictureBox_DGM
        '
        Me.PictureBox_DGM.Image = My.Resources.Resources.Check_AliceBlue
        Me.PictureBox_DGM.Location = New System.Drawing.Point(142, 0)
        Me.PictureBox_DGM.Name = "PictureBox_DGM"
        Me.PictureBox_DGM.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_DGM.TabIndex = 1275
        Me.PictureBox_DGM.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(679, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 17)
        Me.Label18.TabIndex = 1267
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_Using_DGM
        '
        Me.RadioButton_Using_DGM.AutoSize = True
        Me.RadioButton_Using_DGM.Checked = True
        Me.RadioButton_Using_DGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Using_DGM.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton_Using_DGM.Location = New System.Drawing.Point(180, 28)
        Me.RadioButton_Using_DGM.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_Using_DGM.Name = "RadioButton_Using_DGM"
        Me.RadioButton_Using_DGM.Size = New System.Drawing.Size(354, 21)
        Me.RadioButton_Using_DGM.TabIndex = 658
        Me.RadioButton_Using_DGM.TabStop = True
        Me.RadioButton_Using_DGM.Text = "Reference Flow Device (*RFD   - i.e. Dry Gas Meter)"
        Me.RadioButton_Using_DGM.UseVisualStyleBackColor = True
        '
        'Label_DGM_ID
        '
        Me.Label_DGM_ID.AutoSize = True
        Me.Label_DGM_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_ID.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM_ID.Location = New System.Drawing.Point(246, 6)
        Me.Label_DGM_ID.Name = "Label_DGM_ID"
        Me.Label_DGM_ID.Size = New System.Drawing.Size(124, 17)
        Me.Label_DGM_ID.TabIndex = 12
        Me.Label_DGM_ID.Text = "123456789 12345"
        Me.Label_DGM_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Use_Chiller
        '
        Me.CheckBox_Use_Chiller.AutoSize = True
        Me.CheckBox_Use_Chiller.Checked = True
        Me.CheckBox_Use_Chiller.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Use_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Use_Chiller.ForeColor = System.Drawing.Color.DarkOrange
        Me.CheckBox_Use_Chiller.Location = New System.Drawing.Point(335, 51)
        Me.CheckBox_Use_Chiller.Name = "CheckBox_Use_Chiller"
        Me.CheckBox_Use_Chiller.Size = New System.Drawing.Size(280, 21)
        Me.CheckBox_Use_Chiller.TabIndex = 136
        Me.CheckBox_Use_Chiller.Text = "Use AUX TC input for *RFD temperature"
        Me.CheckBox_Use_Chiller.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label139.Location = New System.Drawing.Point(185, 6)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(60, 17)
        Me.Label139.TabIndex = 26
        Me.Label139.Text = "Serial #:"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_End_B
        '
        Me.Label_DGM_End_B.AutoSize = True
        Me.Label_DGM_End_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_End_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_End_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_End_B.Location = New System.Drawing.Point(607, 68)
        Me.Label_DGM_End_B.Name = "Label_DGM_End_B"
        Me.Label_DGM_End_B.Size = New System.Drawing.Size(36, 17)
        Me.Label_DGM_End_B.TabIndex = 40
        Me.Label_DGM_End_B.Text = "End"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label21.Location = New System.Drawing.Point(103, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 15)
        Me.Label21.TabIndex = 1272
        Me.Label21.Text = "Unit Type ->"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_DGM_Variation
        '
        Me.TextBox_DGM_Variation.BackColor = System.Drawing.Color.White
        Me.TextBox_DGM_Variation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Variation.Location = New System.Drawing.Point(641, 2)
        Me.TextBox_DGM_Variation.Name = "TextBox_DGM_Variation"
        Me.TextBox_DGM_Variation.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_DGM_Variation.TabIndex = 1265
        Me.TextBox_DGM_Variation.Text = "2.5"
        Me.TextBox_DGM_Variation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label24.Location = New System.Drawing.Point(17, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(157, 15)
        Me.Label24.TabIndex = 1271
        Me.Label24.Text = "Select Type of Reference ->"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(491, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 21)
        Me.Label20.TabIndex = 1266
        Me.Label20.Text = "Maximum Variation: ±"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label134.Location = New System.Drawing.Point(471, 68)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(43, 17)
        Me.Label134.TabIndex = 34
        Me.Label134.Text = "Start"
        '
        'Label_DGM
        '
        Me.Label_DGM.AutoSize = True
        Me.Label_DGM.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DGM.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM.Location = New System.Drawing.Point(9, 6)
        Me.Label_DGM.Name = "Label_DGM"
        Me.Label_DGM.Size = New System.Drawing.Size(127, 22)
        Me.Label_DGM.TabIndex = 1214
        Me.Label_DGM.Text = "Dry Gas Meter"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label_SW_FW_Ver)
        Me.Panel3.Controls.Add(Me.TextBox_Audit_Notes)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Location = New System.Drawing.Point(805, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(424, 107)
        Me.Panel3.TabIndex = 1267
        '
        'Label_SW_FW_Ver
        '
        Me.Label_SW_FW_Ver.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SW_FW_Ver.ForeColor = System.Drawing.Color.Black
        Me.Label_SW_FW_Ver.Location = New System.Drawing.Point(224, 1)
        Me.Label_SW_FW_Ver.Name = "Label_SW_FW_Ver"
        Me.Label_SW_FW_Ver.Size = New System.Drawing.Size(194, 21)
        Me.Label_SW_FW_Ver.TabIndex = 1267
        Me.Label_SW_FW_Ver.Text = "Ver:"
        Me.Label_SW_FW_Ver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Audit_Notes
        '
        Me.TextBox_Audit_Notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox_Audit_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Audit_Notes.Location = New System.Drawing.Point(3, 22)
        Me.TextBox_Audit_Notes.Multiline = True
        Me.TextBox_Audit_Notes.Name = "TextBox_Audit_Notes"
        Me.TextBox_Audit_Notes.Size = New System.Drawing.Size(416, 80)
        Me.TextBox_Audit_Notes.TabIndex = 1265
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 20)
        Me.Label11.TabIndex = 1266
        Me.Label11.Text = "Audit Notes:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.Controls.Add(Me.PictureBox_Vac)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Panel_Vac_Row1)
        Me.Panel2.Controls.Add(Me.Label97)
        Me.Panel2.Controls.Add(Me.Panel_Vac_Row2)
        Me.Panel2.Controls.Add(Me.Label_Vac)
        Me.Panel2.Controls.Add(Me.Label_Vac_Unit2)
        Me.Panel2.Controls.Add(Me.TextBox_Vac_Max)
        Me.Panel2.Controls.Add(Me.Label_Vac_Unit)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Location = New System.Drawing.Point(407, 389)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(396, 113)
        Me.Panel2.TabIndex = 1259
        '
        'PictureBox_Vac
        '
        Me.PictureBox_Vac.Image = My.Resources.Resources.Check_Honeydew
        Me.PictureBox_Vac.Location = New System.Drawing.Point(86, 1)
        Me.PictureBox_Vac.Name = "PictureBox_Vac"
        Me.PictureBox_Vac.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Vac.TabIndex = 1266
        Me.PictureBox_Vac.TabStop = False
        Me.PictureBox_Vac.Visible = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(86, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 33)
        Me.Label31.TabIndex = 1261
        Me.Label31.Text = "Ref. Value"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(192, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 31)
        Me.Label35.TabIndex = 1258
        Me.Label35.Text = "Console Value"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel_Vac_Row1
        '
        Me.Panel_Vac_Row1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Vac_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Vac_Row1.Controls.Add(Me.Label57)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Min1)
        Me.Panel_Vac_Row1.Controls.Add(Me.TextBox_Vac_Ref1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Max1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Con1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Result1)
        Me.Panel_Vac_Row1.Location = New System.Drawing.Point(8, 51)
        Me.Panel_Vac_Row1.Name = "Panel_Vac_Row1"
        Me.Panel_Vac_Row1.Size = New System.Drawing.Size(374, 29)
        Me.Panel_Vac_Row1.TabIndex = 1021
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Teal
        Me.Label57.Location = New System.Drawing.Point(14, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 17)
        Me.Label57.TabIndex = 993
        Me.Label57.Text = "Zero"
        '
        'Label_Vac_Min1
        '
        Me.Label_Vac_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Min1.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Min1.Location = New System.Drawing.Point(251, 5)
        Me.Label_Vac_Min1.Name = "Label_Vac_Min1"
        Me.Label_Vac_Min1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Min1.TabIndex = 992
        Me.Label_Vac_Min1.Text = " "
        Me.Label_Vac_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Vac_Ref1
        '
        Me.TextBox_Vac_Ref1.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Ref1.Enabled = False
        Me.TextBox_Vac_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Ref1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Vac_Ref1.Location = New System.Drawing.Point(73, 2)
        Me.TextBox_Vac_Ref1.Name = "TextBox_Vac_Ref1"
        Me.TextBox_Vac_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Vac_Ref1.TabIndex = 986
        Me.TextBox_Vac_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Vac_Max1
        '
        Me.Label_Vac_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Max1.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Max1.Location = New System.Drawing.Point(124, 5)
        Me.Label_Vac_Max1.Name = "Label_Vac_Max1"
        Me.Label_Vac_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Max1.TabIndex = 991
        Me.Label_Vac_Max1.Text = " "
        Me.Label_Vac_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Con1
        '
        Me.Label_Vac_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Vac_Con1.Location = New System.Drawing.Point(196, 5)
        Me.Label_Vac_Con1.Name = "Label_Vac_Con1"
        Me.Label_Vac_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Con1.TabIndex = 988
        Me.Label_Vac_Con1.Text = " "
        '
        'Label_Vac_Result1
        '
        Me.Label_Vac_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_Vac_Result1.Location = New System.Drawing.Point(310, 7)
        Me.Label_Vac_Result1.Name = "Label_Vac_Result1"
        Me.Label_Vac_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_Vac_Result1.TabIndex = 989
        Me.Label_Vac_Result1.Text = "      -"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(148, 3)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(142, 17)
        Me.Label97.TabIndex = 1206
        Me.Label97.Text = "Maximum Variation: ±"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Vac_Row2
        '
        Me.Panel_Vac_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Vac_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Vac_Row2.Controls.Add(Me.Label84)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Min2)
        Me.Panel_Vac_Row2.Controls.Add(Me.TextBox_Vac_Ref2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Max2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Con2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Result2)
        Me.Panel_Vac_Row2.Location = New System.Drawing.Point(8, 79)
        Me.Panel_Vac_Row2.Name = "Panel_Vac_Row2"
        Me.Panel_Vac_Row2.Size = New System.Drawing.Size(374, 29)
        Me.Panel_Vac_Row2.TabIndex = 1022
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Teal
        Me.Label84.Location = New System.Drawing.Point(14, 5)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(45, 17)
        Me.Label84.TabIndex = 994
        Me.Label84.Text = "Span"
        '
        'Label_Vac_Min2
        '
        Me.Label_Vac_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Min2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Min2.Location = New System.Drawing.Point(251, 5)
        Me.Label_Vac_Min2.Name = "Label_Vac_Min2"
        Me.Label_Vac_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Min2.TabIndex = 992
        Me.Label_Vac_Min2.Text = " "
        Me.Label_Vac_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Vac_Ref2
        '
        Me.TextBox_Vac_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Ref2.Enabled = False
        Me.TextBox_Vac_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Vac_Ref2.Location = New System.Drawing.Point(73, 2)
        Me.TextBox_Vac_Ref2.Name = "TextBox_Vac_Ref2"
        Me.TextBox_Vac_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Vac_Ref2.TabIndex = 986
        Me.TextBox_Vac_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Vac_Max2
        '
        Me.Label_Vac_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Max2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Max2.Location = New System.Drawing.Point(124, 5)
        Me.Label_Vac_Max2.Name = "Label_Vac_Max2"
        Me.Label_Vac_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Max2.TabIndex = 991
        Me.Label_Vac_Max2.Text = " "
        Me.Label_Vac_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Con2
        '
        Me.Label_Vac_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Vac_Con2.Location = New System.Drawing.Point(196, 5)
        Me.Label_Vac_Con2.Name = "Label_Vac_Con2"
        Me.Label_Vac_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Con2.TabIndex = 988
        Me.Label_Vac_Con2.Text = " "
        '
        'Label_Vac_Result2
        '
        Me.Label_Vac_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_Vac_Result2.Location = New System.Drawing.Point(310, 7)
        Me.Label_Vac_Result2.Name = "Label_Vac_Result2"
        Me.Label_Vac_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_Vac_Result2.TabIndex = 989
        Me.Label_Vac_Result2.Text = "      -"
        '
        'Label_Vac
        '
        Me.Label_Vac.AutoSize = True
        Me.Label_Vac.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Vac.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac.Location = New System.Drawing.Point(9, 9)
        Me.Label_Vac.Name = "Label_Vac"
        Me.Label_Vac.Size = New System.Drawing.Size(76, 22)
        Me.Label_Vac.TabIndex = 1
        Me.Label_Vac.Text = "Vacuum"
        '
        'Label_Vac_Unit2
        '
        Me.Label_Vac_Unit2.AutoSize = True
        Me.Label_Vac_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Unit2.Location = New System.Drawing.Point(331, 3)
        Me.Label_Vac_Unit2.Name = "Label_Vac_Unit2"
        Me.Label_Vac_Unit2.Size = New System.Drawing.Size(52, 15)
        Me.Label_Vac_Unit2.TabIndex = 1207
        Me.Label_Vac_Unit2.Text = "in-H2O"
        Me.Label_Vac_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Vac_Max
        '
        Me.TextBox_Vac_Max.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Max.Location = New System.Drawing.Point(295, 1)
        Me.TextBox_Vac_Max.Name = "TextBox_Vac_Max"
        Me.TextBox_Vac_Max.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_Vac_Max.TabIndex = 1210
        Me.TextBox_Vac_Max.Text = "1"
        Me.TextBox_Vac_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Vac_Unit
        '
        Me.Label_Vac_Unit.AutoSize = True
        Me.Label_Vac_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Vac_Unit.Location = New System.Drawing.Point(4, 33)
        Me.Label_Vac_Unit.Name = "Label_Vac_Unit"
        Me.Label_Vac_Unit.Size = New System.Drawing.Size(52, 15)
        Me.Label_Vac_Unit.TabIndex = 1257
        Me.Label_Vac_Unit.Text = "(in-Hg)"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(133, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 23)
        Me.Label32.TabIndex = 1259
        Me.Label32.Text = "(Max.)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(261, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 23)
        Me.Label33.TabIndex = 1260
        Me.Label33.Text = "(Min.)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel1.Controls.Add(Me.Label_Baro)
        Me.Panel1.Controls.Add(Me.TextBox_Baro_Max)
        Me.Panel1.Controls.Add(Me.Panel_Baro_Row)
        Me.Panel1.Controls.Add(Me.Label_Baro_Unit)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label_Baro_Unit2)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.PictureBox_Baro)
        Me.Panel1.Location = New System.Drawing.Point(3, 389)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(401, 113)
        Me.Panel1.TabIndex = 1258
        '
        'Label_Baro
        '
        Me.Label_Baro.AutoSize = True
        Me.Label_Baro.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Baro.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro.Location = New System.Drawing.Point(9, 4)
        Me.Label_Baro.Name = "Label_Baro"
        Me.Label_Baro.Size = New System.Drawing.Size(95, 22)
        Me.Label_Baro.TabIndex = 1214
        Me.Label_Baro.Text = "Barometer"
        '
    End Sub

End Class
