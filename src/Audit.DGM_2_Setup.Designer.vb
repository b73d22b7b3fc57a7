Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Button_DGM_Accept2
        '
        Me.Button_DGM_Accept2.Location = New System.Drawing.Point(596, 6)
        Me.Button_DGM_Accept2.Name = "Button_DGM_Accept2"
        Me.Button_DGM_Accept2.Size = New System.Drawing.Size(73, 26)
        Me.Button_DGM_Accept2.TabIndex = 1265
        Me.Button_DGM_Accept2.Text = "Accept"
        Me.Button_DGM_Accept2.UseVisualStyleBackColor = True
        '
        'Button_DGM2
        '
        Me.Button_DGM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM2.Location = New System.Drawing.Point(744, 188)
        Me.Button_DGM2.Name = "Button_DGM2"
        Me.Button_DGM2.Size = New System.Drawing.Size(97, 29)
        Me.Button_DGM2.TabIndex = 30
        Me.Button_DGM2.Text = "Start Audit"
        Me.Button_DGM2.UseVisualStyleBackColor = True
        Me.Button_DGM2.Visible = False
        '
        'Panel_DGM_Main2
        '
        Me.Panel_DGM_Main2.Controls.Add(Me.CheckBox_Vol_Already_Std_2)
        Me.Panel_DGM_Main2.Controls.Add(Me.ProgressBar2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Flow_Rate_Unit_2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_Target_Flowrate2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label42)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_DGM_Temp2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label45)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_WTM_Total2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_WTM_Gamma2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_DGM_Temp_2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Encoder2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Complete_B2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_Vol2Test2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Per2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_DGM_Result2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_1_B2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Diff2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Panel7)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label64)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_WTM_TC_Avg2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_TC_End2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Gammar_Dif2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_WTM_End2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label67)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Encoder_2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_TC_Start2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_RFD_Temp2)
        Me.Panel_DGM_Main2.Controls.Add(Me.TextBox_WTM_Start2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_RFD_Start2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Calib_Gamma2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Vol_2_Test2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_DGM_Gamma2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Audit1_Gamma2)
        Me.Panel_DGM_Main2.Controls.Add(Me.Label_Audit_Gamma2)
        Me.Panel_DGM_Main2.Enabled = False
        Me.Panel_DGM_Main2.Location = New System.Drawing.Point(-1, 87)
        Me.Panel_DGM_Main2.Name = "Panel_DGM_Main2"
        Me.Panel_DGM_Main2.Size = New System.Drawing.Size(870, 135)
        Me.Panel_DGM_Main2.TabIndex = 1269
        '
        'CheckBox_Vol_Already_Std_2
        '
        Me.CheckBox_Vol_Already_Std_2.AutoSize = True
        Me.CheckBox_Vol_Already_Std_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.CheckBox_Vol_Already_Std_2.Location = New System.Drawing.Point(80, 51)
        Me.CheckBox_Vol_Already_Std_2.Name = "CheckBox_Vol_Already_Std_2"
        Me.CheckBox_Vol_Already_Std_2.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox_Vol_Already_Std_2.TabIndex = 1280
        Me.CheckBox_Vol_Already_Std_2.Text = "Volume Already Standardized"
        Me.CheckBox_Vol_Already_Std_2.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(729, 44)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(121, 4)
        Me.ProgressBar2.TabIndex = 1279
        '
        'Label_Flow_Rate_Unit_2
        '
        Me.Label_Flow_Rate_Unit_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit_2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit_2.Location = New System.Drawing.Point(823, 49)
        Me.Label_Flow_Rate_Unit_2.Name = "Label_Flow_Rate_Unit_2"
        Me.Label_Flow_Rate_Unit_2.Size = New System.Drawing.Size(47, 20)
        Me.Label_Flow_Rate_Unit_2.TabIndex = 1277
        Me.Label_Flow_Rate_Unit_2.Text = "(LPM)"
        Me.Label_Flow_Rate_Unit_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_Flowrate2
        '
        Me.TextBox_Target_Flowrate2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Target_Flowrate2.Enabled = False
        Me.TextBox_Target_Flowrate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_Flowrate2.Location = New System.Drawing.Point(769, 73)
        Me.TextBox_Target_Flowrate2.Name = "TextBox_Target_Flowrate2"
        Me.TextBox_Target_Flowrate2.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Target_Flowrate2.TabIndex = 1277
        Me.TextBox_Target_Flowrate2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label42.Location = New System.Drawing.Point(712, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(116, 17)
        Me.Label42.TabIndex = 1275
        Me.Label42.Text = "Target Flow Rate"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_Temp2
        '
        Me.Label_DGM_Temp2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Temp2.Location = New System.Drawing.Point(513, 79)
        Me.Label_DGM_Temp2.Name = "Label_DGM_Temp2"
        Me.Label_DGM_Temp2.Size = New System.Drawing.Size(141, 16)
        Me.Label_DGM_Temp2.TabIndex = 65
        Me.Label_DGM_Temp2.Text = "DGM Temp.(°F):"
        Me.Label_DGM_Temp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label45.Location = New System.Drawing.Point(645, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(43, 17)
        Me.Label45.TabIndex = 1274
        Me.Label45.Text = "Final"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Visible = False
        '
        'Label_WTM_Total2
        '
        Me.Label_WTM_Total2.BackColor = System.Drawing.Color.Transparent
        Me.Label_WTM_Total2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total2.Location = New System.Drawing.Point(630, 24)
        Me.Label_WTM_Total2.Name = "Label_WTM_Total2"
        Me.Label_WTM_Total2.Size = New System.Drawing.Size(73, 23)
        Me.Label_WTM_Total2.TabIndex = 1273
        Me.Label_WTM_Total2.Text = "0"
        Me.Label_WTM_Total2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_WTM_Total2.Visible = False
        '
        'TextBox_WTM_Gamma2
        '
        Me.TextBox_WTM_Gamma2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma2.Location = New System.Drawing.Point(185, 25)
        Me.TextBox_WTM_Gamma2.Name = "TextBox_WTM_Gamma2"
        Me.TextBox_WTM_Gamma2.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_WTM_Gamma2.TabIndex = 25
        '
        'Label_DGM_Temp_2
        '
        Me.Label_DGM_Temp_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_2.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_2.Location = New System.Drawing.Point(644, 79)
        Me.Label_DGM_Temp_2.Name = "Label_DGM_Temp_2"
        Me.Label_DGM_Temp_2.Size = New System.Drawing.Size(58, 23)
        Me.Label_DGM_Temp_2.TabIndex = 129
        Me.Label_DGM_Temp_2.Text = "30"
        Me.Label_DGM_Temp_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Encoder2
        '
        Me.Label_Encoder2.AutoSize = True
        Me.Label_Encoder2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder2.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder2.Location = New System.Drawing.Point(430, 79)
        Me.Label_Encoder2.Name = "Label_Encoder2"
        Me.Label_Encoder2.Size = New System.Drawing.Size(31, 17)
        Me.Label_Encoder2.TabIndex = 44
        Me.Label_Encoder2.Text = "0.0"
        Me.Label_Encoder2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Complete_B2
        '
        Me.Label_Complete_B2.AutoSize = True
        Me.Label_Complete_B2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_B2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Complete_B2.Location = New System.Drawing.Point(760, 3)
        Me.Label_Complete_B2.Name = "Label_Complete_B2"
        Me.Label_Complete_B2.Size = New System.Drawing.Size(67, 17)
        Me.Label_Complete_B2.TabIndex = 61
        Me.Label_Complete_B2.Text = "Complete"
        Me.Label_Complete_B2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Complete_B2.Visible = False
        '
        'TextBox_Vol2Test2
        '
        Me.TextBox_Vol2Test2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vol2Test2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test2.Location = New System.Drawing.Point(185, 77)
        Me.TextBox_Vol2Test2.Name = "TextBox_Vol2Test2"
        Me.TextBox_Vol2Test2.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_Vol2Test2.TabIndex = 27
        '
        'Label_Per2
        '
        Me.Label_Per2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Per2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Per2.Location = New System.Drawing.Point(755, 23)
        Me.Label_Per2.Name = "Label_Per2"
        Me.Label_Per2.Size = New System.Drawing.Size(80, 16)
        Me.Label_Per2.TabIndex = 58
        Me.Label_Per2.Text = "33.3%"
        Me.Label_Per2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Per2.Visible = False
        '
        'Label_DGM_Result2
        '
        Me.Label_DGM_Result2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result2.Location = New System.Drawing.Point(631, 112)
        Me.Label_DGM_Result2.Name = "Label_DGM_Result2"
        Me.Label_DGM_Result2.Size = New System.Drawing.Size(69, 17)
        Me.Label_DGM_Result2.TabIndex = 132
        Me.Label_DGM_Result2.Text = "-?-"
        Me.Label_DGM_Result2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DGM_Result2.Visible = False
        '
        'Label_1_B2
        '
        Me.Label_1_B2.BackColor = System.Drawing.Color.Transparent
        Me.Label_1_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_B2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_1_B2.Location = New System.Drawing.Point(44, 27)
        Me.Label_1_B2.Name = "Label_1_B2"
        Me.Label_1_B2.Size = New System.Drawing.Size(140, 17)
        Me.Label_1_B2.TabIndex = 53
        Me.Label_1_B2.Text = "*RFD (Gamma):"
        Me.Label_1_B2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff2
        '
        Me.Label_Diff2.AutoSize = True
        Me.Label_Diff2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Diff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff2.Location = New System.Drawing.Point(525, 112)
        Me.Label_Diff2.Name = "Label_Diff2"
        Me.Label_Diff2.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff2.TabIndex = 131
        Me.Label_Diff2.Text = "-?-"
        Me.Label_Diff2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(154, 107)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(418, 1)
        Me.Panel7.TabIndex = 56
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label64.Location = New System.Drawing.Point(528, 3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(36, 17)
        Me.Label64.TabIndex = 40
        Me.Label64.Text = "End"
        '
        'Label_WTM_TC_Avg2
        '
        Me.Label_WTM_TC_Avg2.BackColor = System.Drawing.Color.Transparent
        Me.Label_WTM_TC_Avg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg2.Location = New System.Drawing.Point(654, 51)
        Me.Label_WTM_TC_Avg2.Name = "Label_WTM_TC_Avg2"
        Me.Label_WTM_TC_Avg2.Size = New System.Drawing.Size(48, 23)
        Me.Label_WTM_TC_Avg2.TabIndex = 47
        Me.Label_WTM_TC_Avg2.Text = "0"
        Me.Label_WTM_TC_Avg2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_WTM_TC_Avg2.Visible = False
        '
        'TextBox_TC_End2
        '
        Me.TextBox_TC_End2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_End2.Enabled = False
        Me.TextBox_TC_End2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End2.Location = New System.Drawing.Point(530, 51)
        Me.TextBox_TC_End2.Name = "TextBox_TC_End2"
        Me.TextBox_TC_End2.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_End2.TabIndex = 32
        '
        'Label_Gammar_Dif2
        '
        Me.Label_Gammar_Dif2.AutoSize = True
        Me.Label_Gammar_Dif2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Gammar_Dif2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gammar_Dif2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gammar_Dif2.Location = New System.Drawing.Point(482, 113)
        Me.Label_Gammar_Dif2.Name = "Label_Gammar_Dif2"
        Me.Label_Gammar_Dif2.Size = New System.Drawing.Size(38, 17)
        Me.Label_Gammar_Dif2.TabIndex = 130
        Me.Label_Gammar_Dif2.Text = "Diff:"
        Me.Label_Gammar_Dif2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_End2
        '
        Me.TextBox_WTM_End2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_End2.Enabled = False
        Me.TextBox_WTM_End2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End2.Location = New System.Drawing.Point(530, 24)
        Me.TextBox_WTM_End2.Name = "TextBox_WTM_End2"
        Me.TextBox_WTM_End2.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End2.TabIndex = 31
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label67.Location = New System.Drawing.Point(428, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(43, 17)
        Me.Label67.TabIndex = 34
        Me.Label67.Text = "Start"
        '
        'Label_Encoder_2
        '
        Me.Label_Encoder_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Encoder_2.Location = New System.Drawing.Point(262, 79)
        Me.Label_Encoder_2.Name = "Label_Encoder_2"
        Me.Label_Encoder_2.Size = New System.Drawing.Size(170, 16)
        Me.Label_Encoder_2.TabIndex = 33
        Me.Label_Encoder_2.Text = "Console Volume (m3):"
        Me.Label_Encoder_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_Start2
        '
        Me.TextBox_TC_Start2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_Start2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start2.Location = New System.Drawing.Point(431, 51)
        Me.TextBox_TC_Start2.Name = "TextBox_TC_Start2"
        Me.TextBox_TC_Start2.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_Start2.TabIndex = 29
        '
        'Label_RFD_Temp2
        '
        Me.Label_RFD_Temp2.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Temp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Temp2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Temp2.Location = New System.Drawing.Point(275, 51)
        Me.Label_RFD_Temp2.Name = "Label_RFD_Temp2"
        Me.Label_RFD_Temp2.Size = New System.Drawing.Size(156, 18)
        Me.Label_RFD_Temp2.TabIndex = 30
        Me.Label_RFD_Temp2.Text = "*RFD Temp. (°F):"
        Me.Label_RFD_Temp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Start2
        '
        Me.TextBox_WTM_Start2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Start2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start2.Location = New System.Drawing.Point(431, 24)
        Me.TextBox_WTM_Start2.Name = "TextBox_WTM_Start2"
        Me.TextBox_WTM_Start2.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start2.TabIndex = 28
        Me.TextBox_WTM_Start2.Text = "0"
        '
        'Label_RFD_Start2
        '
        Me.Label_RFD_Start2.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Start2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Start2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Start2.Location = New System.Drawing.Point(275, 24)
        Me.Label_RFD_Start2.Name = "Label_RFD_Start2"
        Me.Label_RFD_Start2.Size = New System.Drawing.Size(154, 18)
        Me.Label_RFD_Start2.TabIndex = 28
        Me.Label_RFD_Start2.Text = "*RFD Vol. (cf):"
        Me.Label_RFD_Start2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Calib_Gamma2
        '
        Me.Label_Calib_Gamma2.AutoSize = True
        Me.Label_Calib_Gamma2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Calib_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_Gamma2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Calib_Gamma2.Location = New System.Drawing.Point(38, 113)
        Me.Label_Calib_Gamma2.Name = "Label_Calib_Gamma2"
        Me.Label_Calib_Gamma2.Size = New System.Drawing.Size(146, 17)
        Me.Label_Calib_Gamma2.TabIndex = 25
        Me.Label_Calib_Gamma2.Text = "Calibrated Gamma:"
        Me.Label_Calib_Gamma2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_2_Test2
        '
        Me.Label_Vol_2_Test2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_2_Test2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_2_Test2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vol_2_Test2.Location = New System.Drawing.Point(44, 79)
        Me.Label_Vol_2_Test2.Name = "Label_Vol_2_Test2"
        Me.Label_Vol_2_Test2.Size = New System.Drawing.Size(140, 17)
        Me.Label_Vol_2_Test2.TabIndex = 23
        Me.Label_Vol_2_Test2.Text = "Vol. To Test (cf):"
        Me.Label_Vol_2_Test2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma2
        '
        Me.Label_DGM_Gamma2.AutoSize = True
        Me.Label_DGM_Gamma2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Gamma2.Location = New System.Drawing.Point(182, 113)
        Me.Label_DGM_Gamma2.Name = "Label_DGM_Gamma2"
        Me.Label_DGM_Gamma2.Size = New System.Drawing.Size(29, 17)
        Me.Label_DGM_Gamma2.TabIndex = 13
        Me.Label_DGM_Gamma2.Text = "-?-"
        Me.Label_DGM_Gamma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Audit1_Gamma2
        '
        Me.Label_Audit1_Gamma2.AutoSize = True
        Me.Label_Audit1_Gamma2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Audit1_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit1_Gamma2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit1_Gamma2.Location = New System.Drawing.Point(269, 113)
        Me.Label_Audit1_Gamma2.Name = "Label_Audit1_Gamma2"
        Me.Label_Audit1_Gamma2.Size = New System.Drawing.Size(109, 17)
        Me.Label_Audit1_Gamma2.TabIndex = 52
        Me.Label_Audit1_Gamma2.Text = "Audit Gamma:"
        Me.Label_Audit1_Gamma2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Audit_Gamma2
        '
        Me.Label_Audit_Gamma2.AutoSize = True
        Me.Label_Audit_Gamma2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Audit_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma2.Location = New System.Drawing.Point(376, 113)
        Me.Label_Audit_Gamma2.Name = "Label_Audit_Gamma2"
        Me.Label_Audit_Gamma2.Size = New System.Drawing.Size(29, 17)
        Me.Label_Audit_Gamma2.TabIndex = 55
        Me.Label_Audit_Gamma2.Text = "-?-"
        Me.Label_Audit_Gamma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TextBox_DGM_Variation2)
        Me.Panel8.Controls.Add(Me.Label80)
        Me.Panel8.Controls.Add(Me.Label81)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Location = New System.Drawing.Point(193, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(502, 82)
        Me.Panel8.TabIndex = 1268
        '
        'TextBox_DGM_Variation2
        '
        Me.TextBox_DGM_Variation2.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_DGM_Variation2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Variation2.Location = New System.Drawing.Point(344, 7)
        Me.TextBox_DGM_Variation2.Name = "TextBox_DGM_Variation2"
        Me.TextBox_DGM_Variation2.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_DGM_Variation2.TabIndex = 1265
        Me.TextBox_DGM_Variation2.Text = "5.0"
        Me.TextBox_DGM_Variation2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(377, 9)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 17)
        Me.Label80.TabIndex = 1267
        Me.Label80.Text = "%"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(197, 7)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(146, 21)
        Me.Label81.TabIndex = 1266
        Me.Label81.Text = "Maximum Variation: ±"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(8, 62)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(145, 27)
        Me.Panel9.TabIndex = 1264
        '
        'Label_DGM2
        '
        Me.Label_DGM2.AutoSize = True
        Me.Label_DGM2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DGM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DGM2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM2.Location = New System.Drawing.Point(6, 25)
        Me.Label_DGM2.Name = "Label_DGM2"
        Me.Label_DGM2.Size = New System.Drawing.Size(157, 22)
        Me.Label_DGM2.TabIndex = 1214
        Me.Label_DGM2.Text = "Dry Gas Meter 2/3"
        '
        'Panel_DGM_Main_2
        '
        Me.Panel_DGM_Main_2.Controls.Add(Me.TextBox_Est_B2)
        Me.Panel_DGM_Main_2.Controls.Add(Me.Label83)
        Me.Panel_DGM_Main_2.Controls.Add(Me.Label_Flow_Rate_Min2)
        Me.Panel_DGM_Main_2.Controls.Add(Me.Label_Flow_Rate_Unit2)
        Me.Panel_DGM_Main_2.Controls.Add(Me.Label_Est_1_B2)
        Me.Panel_DGM_Main_2.Location = New System.Drawing.Point(724, 7)
        Me.Panel_DGM_Main_2.Name = "Panel_DGM_Main_2"
        Me.Panel_DGM_Main_2.Size = New System.Drawing.Size(133, 94)
        Me.Panel_DGM_Main_2.TabIndex = 1276
        Me.Panel_DGM_Main_2.Visible = False
        '
        'TextBox_Est_B2
        '
        Me.TextBox_Est_B2.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Est_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox_Est_B2.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Est_B2.Location = New System.Drawing.Point(-1, 60)
        Me.TextBox_Est_B2.Name = "TextBox_Est_B2"
        Me.TextBox_Est_B2.Size = New System.Drawing.Size(133, 16)
        Me.TextBox_Est_B2.TabIndex = 1278
        Me.TextBox_Est_B2.Text = "-?-"
        Me.TextBox_Est_B2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label83.Location = New System.Drawing.Point(1, 1)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 20)
        Me.Label83.TabIndex = 1275
        Me.Label83.Text = "Flow Rate"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_Rate_Min2
        '
        Me.Label_Flow_Rate_Min2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Flow_Rate_Min2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Min2.Location = New System.Drawing.Point(30, 21)
        Me.Label_Flow_Rate_Min2.Name = "Label_Flow_Rate_Min2"
        Me.Label_Flow_Rate_Min2.Size = New System.Drawing.Size(76, 20)
        Me.Label_Flow_Rate_Min2.TabIndex = 1273
        Me.Label_Flow_Rate_Min2.Text = "0.0"
        Me.Label_Flow_Rate_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Rate_Unit2
        '
        Me.Label_Flow_Rate_Unit2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit2.Location = New System.Drawing.Point(68, 0)
        Me.Label_Flow_Rate_Unit2.Name = "Label_Flow_Rate_Unit2"
        Me.Label_Flow_Rate_Unit2.Size = New System.Drawing.Size(54, 20)
        Me.Label_Flow_Rate_Unit2.TabIndex = 1274
        Me.Label_Flow_Rate_Unit2.Text = "(LPM)"
        Me.Label_Flow_Rate_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Est_1_B2
        '
        Me.Label_Est_1_B2.AutoSize = True
        Me.Label_Est_1_B2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_1_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_1_B2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_1_B2.Location = New System.Drawing.Point(12, 41)
        Me.Label_Est_1_B2.Name = "Label_Est_1_B2"
        Me.Label_Est_1_B2.Size = New System.Drawing.Size(110, 17)
        Me.Label_Est_1_B2.TabIndex = 62
        Me.Label_Est_1_B2.Text = "Time Remaining"
        Me.Label_Est_1_B2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_1_B2.Visible = False
        '
        'Panel_Bottom
        '
        Me.Panel_Bottom.BackColor = System.Drawing.Color.White
        Me.Panel_Bottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Bottom.Controls.Add(Me.Button_Load)
        Me.Panel_Bottom.Controls.Add(Me.Button_Debug_Cal)
        Me.Panel_Bottom.Controls.Add(Me.Button_Enable)
        Me.Panel_Bottom.Controls.Add(Me.Button_New_Audit)
        Me.Panel_Bottom.Controls.Add(Me.Label_Readonly2)
        Me.Panel_Bottom.Controls.Add(Me.Label_Final2)
        Me.Panel_Bottom.Controls.Add(Me.TextBox_Final)
        Me.Panel_Bottom.Controls.Add(Me.Label5)
        Me.Panel_Bottom.Controls.Add(Me.Label2)
        Me.Panel_Bottom.Controls.Add(Me.Button_Help_Me)
        Me.Panel_Bottom.Controls.Add(Me.Label_Note_DGM_A)
        Me.Panel_Bottom.Controls.Add(Me.Button_Save_Audit)
        Me.Panel_Bottom.Controls.Add(Me.Button_Print)
        Me.Panel_Bottom.Controls.Add(Me.Button_Cancel)
        Me.Panel_Bottom.Location = New System.Drawing.Point(6, 1859)
        Me.Panel_Bottom.Name = "Panel_Bottom"
        Me.Panel_Bottom.Size = New System.Drawing.Size(918, 123)
        Me.Panel_Bottom.TabIndex = 1258
        '
        'Button_Load
        '
        Me.Button_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Load.Location = New System.Drawing.Point(627, 88)
        Me.Button_Load.Name = "Button_Load"
        Me.Button_Load.Size = New System.Drawing.Size(120, 28)
        Me.Button_Load.TabIndex = 1266
        Me.Button_Load.TabStop = False
        Me.Button_Load.Text = "Load Audit"
        Me.Button_Load.UseVisualStyleBackColor = True
        '
        'Button_Debug_Cal
        '
        Me.Button_Debug_Cal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug_Cal.Location = New System.Drawing.Point(524, 3)
        Me.Button_Debug_Cal.Name = "Button_Debug_Cal"
        Me.Button_Debug_Cal.Size = New System.Drawing.Size(97, 29)
        Me.Button_Debug_Cal.TabIndex = 1277
        Me.Button_Debug_Cal.Text = "Debug Cal"
        Me.Button_Debug_Cal.UseVisualStyleBackColor = True
        Me.Button_Debug_Cal.Visible = False
        '
        'Button_Enable
        '
        Me.Button_Enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Enable.Location = New System.Drawing.Point(379, 3)
        Me.Button_Enable.Name = "Button_Enable"
        Me.Button_Enable.Size = New System.Drawing.Size(122, 29)
        Me.Button_Enable.TabIndex = 1278
        Me.Button_Enable.Text = "Debug Enable"
        Me.Button_Enable.UseVisualStyleBackColor = True
        Me.Button_Enable.Visible = False
        '
        'Button_New_Audit
        '
        Me.Button_New_Audit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_New_Audit.Location = New System.Drawing.Point(148, 88)
        Me.Button_New_Audit.Name = "Button_New_Audit"
        Me.Button_New_Audit.Size = New System.Drawing.Size(120, 28)
        Me.Button_New_Audit.TabIndex = 1258
        Me.Button_New_Audit.TabStop = False
        Me.Button_New_Audit.Text = "New Audit"
        Me.Button_New_Audit.UseVisualStyleBackColor = True
        Me.Button_New_Audit.Visible = False
        '
        'Label_Readonly2
        '
        Me.Label_Readonly2.BackColor = System.Drawing.Color.Yellow
        Me.Label_Readonly2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Readonly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Readonly2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Readonly2.Location = New System.Drawing.Point(788, 32)
        Me.Label_Readonly2.Name = "Label_Readonly2"
        Me.Label_Readonly2.Size = New System.Drawing.Size(120, 22)
        Me.Label_Readonly2.TabIndex = 1257
        Me.Label_Readonly2.Text = "READ ONLY"
        Me.Label_Readonly2.Visible = False
        '
        'Label_Final2
        '
        Me.Label_Final2.BackColor = System.Drawing.Color.Green
        Me.Label_Final2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Final2.ForeColor = System.Drawing.Color.White
        Me.Label_Final2.Location = New System.Drawing.Point(10, 32)
        Me.Label_Final2.Name = "Label_Final2"
        Me.Label_Final2.Size = New System.Drawing.Size(249, 28)
        Me.Label_Final2.TabIndex = 561
        Me.Label_Final2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Final2.Visible = False
        '
        'TextBox_Final
        '
        Me.TextBox_Final.BackColor = System.Drawing.Color.Green
        Me.TextBox_Final.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Final.ForeColor = System.Drawing.Color.White
        Me.TextBox_Final.Location = New System.Drawing.Point(10, 8)
        Me.TextBox_Final.Multiline = True
        Me.TextBox_Final.Name = "TextBox_Final"
        Me.TextBox_Final.Size = New System.Drawing.Size(249, 24)
        Me.TextBox_Final.TabIndex = 555
        Me.TextBox_Final.TabStop = False
        Me.TextBox_Final.Text = ">>>> Audit Passed <<<<"
        Me.TextBox_Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Final.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(70, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 553
        Me.Label5.Text = "*RFD -"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(121, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(390, 13)
        Me.Label2.TabIndex = 552
        Me.Label2.Text = "Reference Flow Device: this can be a Wet Test Meter or Certified Dry Gas Meter."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(9, 88)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(93, 28)
        Me.Button_Help_Me.TabIndex = 551
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Label_Note_DGM_A
        '
        Me.Label_Note_DGM_A.AutoSize = True
        Me.Label_Note_DGM_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Note_DGM_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Note_DGM_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Note_DGM_A.Location = New System.Drawing.Point(10, 63)
        Me.Label_Note_DGM_A.Name = "Label_Note_DGM_A"
        Me.Label_Note_DGM_A.Size = New System.Drawing.Size(50, 17)
        Me.Label_Note_DGM_A.TabIndex = 133
        Me.Label_Note_DGM_A.Text = "Notes"
        '
        'Button_Save_Audit
        '
        Me.Button_Save_Audit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Audit.Location = New System.Drawing.Point(494, 88)
        Me.Button_Save_Audit.Name = "Button_Save_Audit"
        Me.Button_Save_Audit.Size = New System.Drawing.Size(120, 28)
        Me.Button_Save_Audit.TabIndex = 138
        Me.Button_Save_Audit.TabStop = False
        Me.Button_Save_Audit.Text = "Save Audit"
        Me.Button_Save_Audit.UseVisualStyleBackColor = True
        Me.Button_Save_Audit.Visible = False
        '
        'Button_Print
        '
        Me.Button_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Print.Location = New System.Drawing.Point(317, 88)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(120, 28)
        Me.Button_Print.TabIndex = 34
        Me.Button_Print.TabStop = False
        Me.Button_Print.Text = "Print To File"
        Me.Button_Print.UseVisualStyleBackColor = True
        Me.Button_Print.Visible = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(788, 88)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(120, 28)
        Me.Button_Cancel.TabIndex = 35
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "Exit"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Panel_Top
        '
        Me.Panel_Top.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Top.Controls.Add(Me.Button_Enable_Edit)
        Me.Panel_Top.Controls.Add(Me.CheckBox_Auto_Accept)
        Me.Panel_Top.Controls.Add(Me.PictureBox_X_Out)
        Me.Panel_Top.Controls.Add(Me.Label_Readonly)
        Me.Panel_Top.Controls.Add(Me.Label_Console_Name)
        Me.Panel_Top.Controls.Add(Me.Label7)
        Me.Panel_Top.Controls.Add(Me.TextBox_Audit_By)
        Me.Panel_Top.Controls.Add(Me.Label_By)
        Me.Panel_Top.Controls.Add(Me.Label_Date)
        Me.Panel_Top.Controls.Add(Me.Label_Title)
        Me.Panel_Top.Location = New System.Drawing.Point(5, 3)
        Me.Panel_Top.Name = "Panel_Top"
        Me.Panel_Top.Size = New System.Drawing.Size(920, 82)
        Me.Panel_Top.TabIndex = 1257
        '
        'Button_Enable_Edit
        '
        Me.Button_Enable_Edit.ForeColor = System.Drawing.Color.Blue
        Me.Button_Enable_Edit.Location = New System.Drawing.Point(4, 25)
        Me.Button_Enable_Edit.Name = "Button_Enable_Edit"
        Me.Button_Enable_Edit.Size = New System.Drawing.Size(73, 35)
        Me.Button_Enable_Edit.TabIndex = 1266
        Me.Button_Enable_Edit.Text = "Disable Read-Only"
        Me.Button_Enable_Edit.UseVisualStyleBackColor = True
        Me.Button_Enable_Edit.Visible = False
        '
        'CheckBox_Auto_Accept
        '
        Me.CheckBox_Auto_Accept.AutoSize = True
        Me.CheckBox_Auto_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Auto_Accept.Location = New System.Drawing.Point(768, 52)
        Me.CheckBox_Auto_Accept.Name = "CheckBox_Auto_Accept"
        Me.CheckBox_Auto_Accept.Size = New System.Drawing.Size(151, 21)
        Me.CheckBox_Auto_Accept.TabIndex = 1265
        Me.CheckBox_Auto_Accept.Text = "Enable Auto Accept"
        Me.CheckBox_Auto_Accept.UseVisualStyleBackColor = True
        '
        'PictureBox_X_Out
        '
        Me.PictureBox_X_Out.Image = My.Resources.Resources.x_out
        Me.PictureBox_X_Out.InitialImage = My.Resources.Resources.x_out
        Me.PictureBox_X_Out.Location = New System.Drawing.Point(866, 3)
        Me.PictureBox_X_Out.Name = "PictureBox_X_Out"
        Me.PictureBox_X_Out.Size = New System.Drawing.Size(49, 21)
        Me.PictureBox_X_Out.TabIndex = 1257
        Me.PictureBox_X_Out.TabStop = False
        '
        'Label_Readonly
        '
        Me.Label_Readonly.AutoSize = True
        Me.Label_Readonly.BackColor = System.Drawing.Color.Yellow
        Me.Label_Readonly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Readonly.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Readonly.ForeColor = System.Drawing.Color.Blue
        Me.Label_Readonly.Location = New System.Drawing.Point(5, 4)
        Me.Label_Readonly.Name = "Label_Readonly"
        Me.Label_Readonly.Size = New System.Drawing.Size(113, 22)
        Me.Label_Readonly.TabIndex = 1256
        Me.Label_Readonly.Text = "READ ONLY"
        Me.Label_Readonly.Visible = False
        '
        'Label_Console_Name
        '
        Me.Label_Console_Name.AutoSize = True
        Me.Label_Console_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Name.ForeColor = System.Drawing.Color.Black
        Me.Label_Console_Name.Location = New System.Drawing.Point(277, 56)
        Me.Label_Console_Name.Name = "Label_Console_Name"
        Me.Label_Console_Name.Size = New System.Drawing.Size(147, 17)
        Me.Label_Console_Name.TabIndex = 1255
        Me.Label_Console_Name.Text = "Label_Console_Name"
        Me.Label_Console_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(94, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(188, 17)
        Me.Label7.TabIndex = 1018
        Me.Label7.Text = "Console Assigned Name:"
        '
        'TextBox_Audit_By
        '
        Me.TextBox_Audit_By.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Audit_By.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Audit_By.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Audit_By.Location = New System.Drawing.Point(167, 30)
        Me.TextBox_Audit_By.Multiline = True
        Me.TextBox_Audit_By.Name = "TextBox_Audit_By"
        Me.TextBox_Audit_By.Size = New System.Drawing.Size(432, 20)
        Me.TextBox_Audit_By.TabIndex = 1
        '
        'Label_By
        '
        Me.Label_By.AutoSize = True
        Me.Label_By.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By.ForeColor = System.Drawing.Color.Black
        Me.Label_By.Location = New System.Drawing.Point(94, 31)
        Me.Label_By.Name = "Label_By"
        Me.Label_By.Size = New System.Drawing.Size(73, 17)
        Me.Label_By.TabIndex = 126
        Me.Label_By.Text = "Audit By:"
        '
        'Label_Date
        '
        Me.Label_Date.AutoSize = True

    End Sub

End Class
