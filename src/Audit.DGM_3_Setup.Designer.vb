Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label_By_Pass
        '
        Me.Label_By_Pass.Name = "Label_By_Pass"
        Me.Label_By_Pass.Size = New System.Drawing.Size(45, 24)
        Me.Label_By_Pass.TabIndex = 1186
        Me.Label_By_Pass.Text = "99.9%"
        Me.Label_By_Pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_Main
        '
        Me.TrackBar_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.TrackBar_Main.Location = New System.Drawing.Point(152, 38)
        Me.TrackBar_Main.Maximum = 1000
        Me.TrackBar_Main.Name = "TrackBar_Main"
        Me.TrackBar_Main.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Main.Size = New System.Drawing.Size(45, 145)
        Me.TrackBar_Main.TabIndex = 1183
        Me.TrackBar_Main.TickFrequency = 50
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(69, -2)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 16)
        Me.Label87.TabIndex = 1185
        Me.Label87.Text = "ByPass"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TrackBar_Bypass
        '
        Me.TrackBar_Bypass.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.TrackBar_Bypass.Location = New System.Drawing.Point(93, 38)
        Me.TrackBar_Bypass.Maximum = 1000
        Me.TrackBar_Bypass.Name = "TrackBar_Bypass"
        Me.TrackBar_Bypass.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Bypass.Size = New System.Drawing.Size(45, 145)
        Me.TrackBar_Bypass.TabIndex = 1184
        Me.TrackBar_Bypass.TickFrequency = 50
        '
        'Label_Vac
        '
        Me.Label_Vac.AutoSize = True
        Me.Label_Vac.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Vac.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac.Location = New System.Drawing.Point(4, 294)
        Me.Label_Vac.Name = "Label_Vac"
        Me.Label_Vac.Size = New System.Drawing.Size(76, 22)
        Me.Label_Vac.TabIndex = 1
        Me.Label_Vac.Text = "Vacuum"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(75, 322)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 37)
        Me.Label31.TabIndex = 1261
        Me.Label31.Text = "Ref. Value"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(130, 333)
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
        Me.Label33.Location = New System.Drawing.Point(258, 333)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 23)
        Me.Label33.TabIndex = 1260
        Me.Label33.Text = "(Min.)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(189, 322)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 37)
        Me.Label35.TabIndex = 1258
        Me.Label35.Text = "Console Value"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Vac_Unit
        '
        Me.Label_Vac_Unit.AutoSize = True
        Me.Label_Vac_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Vac_Unit.Location = New System.Drawing.Point(4, 317)
        Me.Label_Vac_Unit.Name = "Label_Vac_Unit"
        Me.Label_Vac_Unit.Size = New System.Drawing.Size(59, 17)
        Me.Label_Vac_Unit.TabIndex = 1257
        Me.Label_Vac_Unit.Text = "(in-Hg)"
        '
        'Label_Delta_H_Unit
        '
        Me.Label_Delta_H_Unit.AutoSize = True
        Me.Label_Delta_H_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_H_Unit.Location = New System.Drawing.Point(4, 116)
        Me.Label_Delta_H_Unit.Name = "Label_Delta_H_Unit"
        Me.Label_Delta_H_Unit.Size = New System.Drawing.Size(71, 17)
        Me.Label_Delta_H_Unit.TabIndex = 1256
        Me.Label_Delta_H_Unit.Text = "(in-H2O)"
        '
        'TextBox_Vac_Max
        '
        Me.TextBox_Vac_Max.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Vac_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Max.Location = New System.Drawing.Point(292, 295)
        Me.TextBox_Vac_Max.Name = "TextBox_Vac_Max"
        Me.TextBox_Vac_Max.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_Vac_Max.TabIndex = 1210
        Me.TextBox_Vac_Max.Text = "1"
        Me.TextBox_Vac_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(145, 296)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(146, 21)
        Me.Label97.TabIndex = 1206
        Me.Label97.Text = "Maximum Variation: ±"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Del_H_Var_Max
        '
        Me.TextBox_Del_H_Var_Max.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Del_H_Var_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Var_Max.Location = New System.Drawing.Point(274, 88)
        Me.TextBox_Del_H_Var_Max.Name = "TextBox_Del_H_Var_Max"
        Me.TextBox_Del_H_Var_Max.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_Var_Max.TabIndex = 1009
        Me.TextBox_Del_H_Var_Max.Text = "0.150"
        Me.TextBox_Del_H_Var_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Delta_H_Unit2
        '
        Me.Label_Delta_H_Unit2.AutoSize = True
        Me.Label_Delta_H_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_H_Unit2.Location = New System.Drawing.Point(325, 90)
        Me.Label_Delta_H_Unit2.Name = "Label_Delta_H_Unit2"
        Me.Label_Delta_H_Unit2.Size = New System.Drawing.Size(38, 17)
        Me.Label_Delta_H_Unit2.TabIndex = 1015
        Me.Label_Delta_H_Unit2.Text = "inch"
        Me.Label_Delta_H_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(129, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(146, 21)
        Me.Label28.TabIndex = 1014
        Me.Label28.Text = "Maximum Variation: ±"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Del_H
        '
        Me.Label_Del_H.AutoSize = True
        Me.Label_Del_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Del_H.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Del_H.Location = New System.Drawing.Point(4, 92)
        Me.Label_Del_H.Name = "Label_Del_H"
        Me.Label_Del_H.Size = New System.Drawing.Size(73, 22)
        Me.Label_Del_H.TabIndex = 141
        Me.Label_Del_H.Text = "Delta-H"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton_DGM_Use_English)
        Me.Panel1.Controls.Add(Me.Label_Unit_Type)
        Me.Panel1.Controls.Add(Me.RadioButton_DGM_Use_Metric)
        Me.Panel1.Controls.Add(Me.CheckBox_Use_Chiller)
        Me.Panel1.Location = New System.Drawing.Point(408, 1148)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(516, 29)
        Me.Panel1.TabIndex = 1279
        '
        'RadioButton_DGM_Use_English
        '
        Me.RadioButton_DGM_Use_English.AutoSize = True
        Me.RadioButton_DGM_Use_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_DGM_Use_English.ForeColor = System.Drawing.Color.AliceBlue
        Me.RadioButton_DGM_Use_English.Location = New System.Drawing.Point(76, 8)
        Me.RadioButton_DGM_Use_English.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_DGM_Use_English.Name = "RadioButton_DGM_Use_English"
        Me.RadioButton_DGM_Use_English.Size = New System.Drawing.Size(72, 21)
        Me.RadioButton_DGM_Use_English.TabIndex = 658
        Me.RadioButton_DGM_Use_English.Text = "English"
        Me.RadioButton_DGM_Use_English.UseVisualStyleBackColor = True
        '
        'Label_Unit_Type
        '
        Me.Label_Unit_Type.AutoSize = True
        Me.Label_Unit_Type.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Type.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label_Unit_Type.Location = New System.Drawing.Point(1, 11)
        Me.Label_Unit_Type.Name = "Label_Unit_Type"
        Me.Label_Unit_Type.Size = New System.Drawing.Size(72, 15)
        Me.Label_Unit_Type.TabIndex = 1272
        Me.Label_Unit_Type.Text = "Unit Type ->"
        Me.Label_Unit_Type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_DGM_Use_Metric
        '
        Me.RadioButton_DGM_Use_Metric.AutoSize = True
        Me.RadioButton_DGM_Use_Metric.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_DGM_Use_Metric.ForeColor = System.Drawing.Color.AliceBlue
        Me.RadioButton_DGM_Use_Metric.Location = New System.Drawing.Point(149, 7)
        Me.RadioButton_DGM_Use_Metric.Name = "RadioButton_DGM_Use_Metric"
        Me.RadioButton_DGM_Use_Metric.Size = New System.Drawing.Size(64, 21)
        Me.RadioButton_DGM_Use_Metric.TabIndex = 657
        Me.RadioButton_DGM_Use_Metric.Text = "Metric"
        Me.RadioButton_DGM_Use_Metric.UseVisualStyleBackColor = True
        '
        'CheckBox_Use_Chiller
        '
        Me.CheckBox_Use_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Use_Chiller.ForeColor = System.Drawing.Color.DarkOrange
        Me.CheckBox_Use_Chiller.Location = New System.Drawing.Point(237, 6)
        Me.CheckBox_Use_Chiller.Name = "CheckBox_Use_Chiller"
        Me.CheckBox_Use_Chiller.Size = New System.Drawing.Size(280, 25)
        Me.CheckBox_Use_Chiller.TabIndex = 136
        Me.CheckBox_Use_Chiller.Text = "Use AUX TC input for *RFD temperature"
        Me.CheckBox_Use_Chiller.UseVisualStyleBackColor = True
        '
        'Panel_DGM_B3
        '
        Me.Panel_DGM_B3.BackColor = System.Drawing.Color.Silver
        Me.Panel_DGM_B3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_DGM_B3.Controls.Add(Me.PictureBox_DGM3)
        Me.Panel_DGM_B3.Controls.Add(Me.Button_DGM_Accept3)
        Me.Panel_DGM_B3.Controls.Add(Me.Button_DGM3)
        Me.Panel_DGM_B3.Controls.Add(Me.Panel_DGM_Main3)
        Me.Panel_DGM_B3.Controls.Add(Me.Panel14)
        Me.Panel_DGM_B3.Controls.Add(Me.Label_DGM3)
        Me.Panel_DGM_B3.Controls.Add(Me.Panel_DGM_Main_3)
        Me.Panel_DGM_B3.Location = New System.Drawing.Point(5, 1623)
        Me.Panel_DGM_B3.Name = "Panel_DGM_B3"
        Me.Panel_DGM_B3.Size = New System.Drawing.Size(920, 234)
        Me.Panel_DGM_B3.TabIndex = 1277
        '
        'PictureBox_DGM3
        '
        Me.PictureBox_DGM3.Image = My.Resources.Resources.Check_AliceBlue
        Me.PictureBox_DGM3.Location = New System.Drawing.Point(167, 24)
        Me.PictureBox_DGM3.Name = "PictureBox_DGM3"
        Me.PictureBox_DGM3.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_DGM3.TabIndex = 1267
        Me.PictureBox_DGM3.TabStop = False
        Me.PictureBox_DGM3.Visible = False
        '
        'Button_DGM_Accept3
        '
        Me.Button_DGM_Accept3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM_Accept3.Location = New System.Drawing.Point(596, 6)
        Me.Button_DGM_Accept3.Name = "Button_DGM_Accept3"
        Me.Button_DGM_Accept3.Size = New System.Drawing.Size(73, 26)
        Me.Button_DGM_Accept3.TabIndex = 1265
        Me.Button_DGM_Accept3.Text = "Accept"
        Me.Button_DGM_Accept3.UseVisualStyleBackColor = True
        '
        'Button_DGM3
        '
        Me.Button_DGM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM3.Location = New System.Drawing.Point(744, 188)
        Me.Button_DGM3.Name = "Button_DGM3"
        Me.Button_DGM3.Size = New System.Drawing.Size(97, 29)
        Me.Button_DGM3.TabIndex = 30
        Me.Button_DGM3.Text = "Start Audit"
        Me.Button_DGM3.UseVisualStyleBackColor = True
        Me.Button_DGM3.Visible = False
        '
        'Panel_DGM_Main3
        '
        Me.Panel_DGM_Main3.Controls.Add(Me.CheckBox_Vol_Already_Std_3)
        Me.Panel_DGM_Main3.Controls.Add(Me.ProgressBar3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Flow_Rate_Unit_3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_Target_Flowrate3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label96)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_DGM_Temp3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label99)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_WTM_Total3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_WTM_Gamma3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_DGM_Temp_3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Encoder3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Complete_B3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_Vol2Test3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Per3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_DGM_Result3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_1_B3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Diff3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Panel13)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label108)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_WTM_TC_Avg3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_TC_End3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Gammar_Dif3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_WTM_End3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label113)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Encoder_3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_TC_Start3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_RFD_Temp3)
        Me.Panel_DGM_Main3.Controls.Add(Me.TextBox_WTM_Start3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_RFD_Start3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Calib_Gamma3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Vol_2_Test3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_DGM_Gamma3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Audit1_Gamma3)
        Me.Panel_DGM_Main3.Controls.Add(Me.Label_Audit_Gamma3)
        Me.Panel_DGM_Main3.Enabled = False
        Me.Panel_DGM_Main3.Location = New System.Drawing.Point(-1, 87)
        Me.Panel_DGM_Main3.Name = "Panel_DGM_Main3"
        Me.Panel_DGM_Main3.Size = New System.Drawing.Size(870, 135)
        Me.Panel_DGM_Main3.TabIndex = 1269
        '
        'CheckBox_Vol_Already_Std_3
        '
        Me.CheckBox_Vol_Already_Std_3.AutoSize = True
        Me.CheckBox_Vol_Already_Std_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.CheckBox_Vol_Already_Std_3.Location = New System.Drawing.Point(80, 51)
        Me.CheckBox_Vol_Already_Std_3.Name = "CheckBox_Vol_Already_Std_3"
        Me.CheckBox_Vol_Already_Std_3.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox_Vol_Already_Std_3.TabIndex = 1281
        Me.CheckBox_Vol_Already_Std_3.Text = "Volume Already Standardized"
        Me.CheckBox_Vol_Already_Std_3.UseVisualStyleBackColor = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(729, 44)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(121, 4)
        Me.ProgressBar3.TabIndex = 1280
        '
        'Label_Flow_Rate_Unit_3
        '
        Me.Label_Flow_Rate_Unit_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit_3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit_3.Location = New System.Drawing.Point(823, 49)
        Me.Label_Flow_Rate_Unit_3.Name = "Label_Flow_Rate_Unit_3"
        Me.Label_Flow_Rate_Unit_3.Size = New System.Drawing.Size(47, 20)
        Me.Label_Flow_Rate_Unit_3.TabIndex = 1277
        Me.Label_Flow_Rate_Unit_3.Text = "(LPM)"
        Me.Label_Flow_Rate_Unit_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_Flowrate3
        '
        Me.TextBox_Target_Flowrate3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Target_Flowrate3.Enabled = False
        Me.TextBox_Target_Flowrate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_Flowrate3.Location = New System.Drawing.Point(769, 73)
        Me.TextBox_Target_Flowrate3.Name = "TextBox_Target_Flowrate3"
        Me.TextBox_Target_Flowrate3.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Target_Flowrate3.TabIndex = 1277
        Me.TextBox_Target_Flowrate3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label96.Location = New System.Drawing.Point(712, 51)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(116, 17)
        Me.Label96.TabIndex = 1275
        Me.Label96.Text = "Target Flow Rate"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_Temp3
        '
        Me.Label_DGM_Temp3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Temp3.Location = New System.Drawing.Point(513, 79)
        Me.Label_DGM_Temp3.Name = "Label_DGM_Temp3"
        Me.Label_DGM_Temp3.Size = New System.Drawing.Size(141, 16)
        Me.Label_DGM_Temp3.TabIndex = 65
        Me.Label_DGM_Temp3.Text = "DGM Temp.(°F):"
        Me.Label_DGM_Temp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label99.Location = New System.Drawing.Point(645, 3)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(43, 17)
        Me.Label99.TabIndex = 1274
        Me.Label99.Text = "Final"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label99.Visible = False
        '
        'Label_WTM_Total3
        '
        Me.Label_WTM_Total3.BackColor = System.Drawing.Color.Transparent
        Me.Label_WTM_Total3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total3.Location = New System.Drawing.Point(630, 24)
        Me.Label_WTM_Total3.Name = "Label_WTM_Total3"
        Me.Label_WTM_Total3.Size = New System.Drawing.Size(73, 23)
        Me.Label_WTM_Total3.TabIndex = 1273
        Me.Label_WTM_Total3.Text = "0"
        Me.Label_WTM_Total3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_WTM_Total3.Visible = False
        '
        'TextBox_WTM_Gamma3
        '
        Me.TextBox_WTM_Gamma3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma3.Location = New System.Drawing.Point(185, 25)
        Me.TextBox_WTM_Gamma3.Name = "TextBox_WTM_Gamma3"
        Me.TextBox_WTM_Gamma3.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_WTM_Gamma3.TabIndex = 25
        '
        'Label_DGM_Temp_3
        '
        Me.Label_DGM_Temp_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_3.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_3.Location = New System.Drawing.Point(644, 79)
        Me.Label_DGM_Temp_3.Name = "Label_DGM_Temp_3"
        Me.Label_DGM_Temp_3.Size = New System.Drawing.Size(58, 23)
        Me.Label_DGM_Temp_3.TabIndex = 129
        Me.Label_DGM_Temp_3.Text = "30"
        Me.Label_DGM_Temp_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Encoder3
        '
        Me.Label_Encoder3.AutoSize = True
        Me.Label_Encoder3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder3.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder3.Location = New System.Drawing.Point(430, 79)
        Me.Label_Encoder3.Name = "Label_Encoder3"
        Me.Label_Encoder3.Size = New System.Drawing.Size(31, 17)
        Me.Label_Encoder3.TabIndex = 44
        Me.Label_Encoder3.Text = "0.0"
        Me.Label_Encoder3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Complete_B3
        '
        Me.Label_Complete_B3.AutoSize = True
        Me.Label_Complete_B3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_B3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Complete_B3.Location = New System.Drawing.Point(760, 3)
        Me.Label_Complete_B3.Name = "Label_Complete_B3"
        Me.Label_Complete_B3.Size = New System.Drawing.Size(67, 17)
        Me.Label_Complete_B3.TabIndex = 61
        Me.Label_Complete_B3.Text = "Complete"
        Me.Label_Complete_B3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Complete_B3.Visible = False
        '
        'TextBox_Vol2Test3
        '
        Me.TextBox_Vol2Test3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vol2Test3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test3.Location = New System.Drawing.Point(185, 77)
        Me.TextBox_Vol2Test3.Name = "TextBox_Vol2Test3"
        Me.TextBox_Vol2Test3.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_Vol2Test3.TabIndex = 27
        '
        'Label_Per3
        '
        Me.Label_Per3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Per3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Per3.Location = New System.Drawing.Point(755, 23)
        Me.Label_Per3.Name = "Label_Per3"
        Me.Label_Per3.Size = New System.Drawing.Size(80, 16)
        Me.Label_Per3.TabIndex = 58
        Me.Label_Per3.Text = "33.3%"
        Me.Label_Per3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Per3.Visible = False
        '
        'Label_DGM_Result3
        '
        Me.Label_DGM_Result3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result3.Location = New System.Drawing.Point(631, 112)
        Me.Label_DGM_Result3.Name = "Label_DGM_Result3"
        Me.Label_DGM_Result3.Size = New System.Drawing.Size(69, 17)
        Me.Label_DGM_Result3.TabIndex = 132
        Me.Label_DGM_Result3.Text = "-?-"
        Me.Label_DGM_Result3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DGM_Result3.Visible = False
        '
        'Label_1_B3
        '
        Me.Label_1_B3.BackColor = System.Drawing.Color.Transparent
        Me.Label_1_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_B3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_1_B3.Location = New System.Drawing.Point(44, 27)
        Me.Label_1_B3.Name = "Label_1_B3"
        Me.Label_1_B3.Size = New System.Drawing.Size(140, 17)
        Me.Label_1_B3.TabIndex = 53
        Me.Label_1_B3.Text = "*RFD (Gamma):"
        Me.Label_1_B3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff3
        '
        Me.Label_Diff3.AutoSize = True
        Me.Label_Diff3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Diff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff3.Location = New System.Drawing.Point(525, 112)
        Me.Label_Diff3.Name = "Label_Diff3"
        Me.Label_Diff3.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff3.TabIndex = 131
        Me.Label_Diff3.Text = "-?-"
        Me.Label_Diff3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(154, 107)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(418, 1)
        Me.Panel13.TabIndex = 56
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label108.Location = New System.Drawing.Point(528, 3)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(36, 17)
        Me.Label108.TabIndex = 40
        Me.Label108.Text = "End"
        '
        'Label_WTM_TC_Avg3
        '
        Me.Label_WTM_TC_Avg3.BackColor = System.Drawing.Color.Transparent
        Me.Label_WTM_TC_Avg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg3.Location = New System.Drawing.Point(654, 51)
        Me.Label_WTM_TC_Avg3.Name = "Label_WTM_TC_Avg3"
        Me.Label_WTM_TC_Avg3.Size = New System.Drawing.Size(48, 23)
        Me.Label_WTM_TC_Avg3.TabIndex = 47
        Me.Label_WTM_TC_Avg3.Text = "0"
        Me.Label_WTM_TC_Avg3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_WTM_TC_Avg3.Visible = False
        '
        'TextBox_TC_End3
        '
        Me.TextBox_TC_End3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_End3.Enabled = False
        Me.TextBox_TC_End3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End3.Location = New System.Drawing.Point(530, 51)
        Me.TextBox_TC_End3.Name = "TextBox_TC_End3"
        Me.TextBox_TC_End3.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_End3.TabIndex = 32
        '
        'Label_Gammar_Dif3
        '
        Me.Label_Gammar_Dif3.AutoSize = True
        Me.Label_Gammar_Dif3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Gammar_Dif3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gammar_Dif3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gammar_Dif3.Location = New System.Drawing.Point(482, 113)
        Me.Label_Gammar_Dif3.Name = "Label_Gammar_Dif3"
        Me.Label_Gammar_Dif3.Size = New System.Drawing.Size(38, 17)
        Me.Label_Gammar_Dif3.TabIndex = 130
        Me.Label_Gammar_Dif3.Text = "Diff:"
        Me.Label_Gammar_Dif3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_End3
        '
        Me.TextBox_WTM_End3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_End3.Enabled = False
        Me.TextBox_WTM_End3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End3.Location = New System.Drawing.Point(530, 24)
        Me.TextBox_WTM_End3.Name = "TextBox_WTM_End3"
        Me.TextBox_WTM_End3.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End3.TabIndex = 31
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label113.Location = New System.Drawing.Point(428, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(43, 17)
        Me.Label113.TabIndex = 34
        Me.Label113.Text = "Start"
        '
        'Label_Encoder_3
        '
        Me.Label_Encoder_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Encoder_3.Location = New System.Drawing.Point(262, 79)
        Me.Label_Encoder_3.Name = "Label_Encoder_3"
        Me.Label_Encoder_3.Size = New System.Drawing.Size(170, 16)
        Me.Label_Encoder_3.TabIndex = 33
        Me.Label_Encoder_3.Text = "Console Volume (m3):"
        Me.Label_Encoder_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_Start3
        '
        Me.TextBox_TC_Start3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_Start3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start3.Location = New System.Drawing.Point(431, 51)
        Me.TextBox_TC_Start3.Name = "TextBox_TC_Start3"
        Me.TextBox_TC_Start3.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_Start3.TabIndex = 29
        '
        'Label_RFD_Temp3
        '
        Me.Label_RFD_Temp3.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Temp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Temp3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Temp3.Location = New System.Drawing.Point(275, 51)
        Me.Label_RFD_Temp3.Name = "Label_RFD_Temp3"
        Me.Label_RFD_Temp3.Size = New System.Drawing.Size(156, 18)
        Me.Label_RFD_Temp3.TabIndex = 30
        Me.Label_RFD_Temp3.Text = "*RFD Temp. (°F):"
        Me.Label_RFD_Temp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Start3
        '
        Me.TextBox_WTM_Start3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Start3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start3.Location = New System.Drawing.Point(431, 24)
        Me.TextBox_WTM_Start3.Name = "TextBox_WTM_Start3"
        Me.TextBox_WTM_Start3.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start3.TabIndex = 28
        Me.TextBox_WTM_Start3.Text = "0"
        '
        'Label_RFD_Start3
        '
        Me.Label_RFD_Start3.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Start3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Start3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Start3.Location = New System.Drawing.Point(275, 24)
        Me.Label_RFD_Start3.Name = "Label_RFD_Start3"
        Me.Label_RFD_Start3.Size = New System.Drawing.Size(154, 18)
        Me.Label_RFD_Start3.TabIndex = 28
        Me.Label_RFD_Start3.Text = "*RFD Vol. (cf):"
        Me.Label_RFD_Start3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Calib_Gamma3
        '
        Me.Label_Calib_Gamma3.AutoSize = True
        Me.Label_Calib_Gamma3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Calib_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_Gamma3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Calib_Gamma3.Location = New System.Drawing.Point(38, 113)
        Me.Label_Calib_Gamma3.Name = "Label_Calib_Gamma3"
        Me.Label_Calib_Gamma3.Size = New System.Drawing.Size(146, 17)
        Me.Label_Calib_Gamma3.TabIndex = 25
        Me.Label_Calib_Gamma3.Text = "Calibrated Gamma:"
        Me.Label_Calib_Gamma3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_2_Test3
        '
        Me.Label_Vol_2_Test3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_2_Test3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_2_Test3.ForeColor = System.Drawing.Color.Black
        Me.Label_Vol_2_Test3.Location = New System.Drawing.Point(44, 79)
        Me.Label_Vol_2_Test3.Name = "Label_Vol_2_Test3"
        Me.Label_Vol_2_Test3.Size = New System.Drawing.Size(140, 17)
        Me.Label_Vol_2_Test3.TabIndex = 23
        Me.Label_Vol_2_Test3.Text = "Vol. To Test (cf):"
        Me.Label_Vol_2_Test3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma3
        '
        Me.Label_DGM_Gamma3.AutoSize = True
        Me.Label_DGM_Gamma3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Gamma3.Location = New System.Drawing.Point(182, 113)
        Me.Label_DGM_Gamma3.Name = "Label_DGM_Gamma3"
        Me.Label_DGM_Gamma3.Size = New System.Drawing.Size(29, 17)
        Me.Label_DGM_Gamma3.TabIndex = 13
        Me.Label_DGM_Gamma3.Text = "-?-"
        Me.Label_DGM_Gamma3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Audit1_Gamma3
        '
        Me.Label_Audit1_Gamma3.AutoSize = True
        Me.Label_Audit1_Gamma3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Audit1_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit1_Gamma3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit1_Gamma3.Location = New System.Drawing.Point(269, 113)
        Me.Label_Audit1_Gamma3.Name = "Label_Audit1_Gamma3"
        Me.Label_Audit1_Gamma3.Size = New System.Drawing.Size(109, 17)
        Me.Label_Audit1_Gamma3.TabIndex = 52
        Me.Label_Audit1_Gamma3.Text = "Audit Gamma:"
        Me.Label_Audit1_Gamma3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Audit_Gamma3
        '
        Me.Label_Audit_Gamma3.AutoSize = True
        Me.Label_Audit_Gamma3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Audit_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma3.Location = New System.Drawing.Point(376, 113)
        Me.Label_Audit_Gamma3.Name = "Label_Audit_Gamma3"
        Me.Label_Audit_Gamma3.Size = New System.Drawing.Size(29, 17)
        Me.Label_Audit_Gamma3.TabIndex = 55
        Me.Label_Audit_Gamma3.Text = "-?-"
        Me.Label_Audit_Gamma3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.TextBox_DGM_Variation3)
        Me.Panel14.Controls.Add(Me.Label131)
        Me.Panel14.Controls.Add(Me.Label132)
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Location = New System.Drawing.Point(193, 2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(502, 82)
        Me.Panel14.TabIndex = 1268
        '
        'TextBox_DGM_Variation3
        '
        Me.TextBox_DGM_Variation3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_DGM_Variation3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Variation3.Location = New System.Drawing.Point(344, 7)
        Me.TextBox_DGM_Variation3.Name = "TextBox_DGM_Variation3"
        Me.TextBox_DGM_Variation3.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_DGM_Variation3.TabIndex = 1265
        Me.TextBox_DGM_Variation3.Text = "5.0"
        Me.TextBox_DGM_Variation3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(377, 9)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(21, 17)
        Me.Label131.TabIndex = 1267
        Me.Label131.Text = "%"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(197, 7)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(146, 21)
        Me.Label132.TabIndex = 1266
        Me.Label132.Text = "Maximum Variation: ±"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(8, 62)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(145, 27)
        Me.Panel15.TabIndex = 1264
        '
        'Label_DGM3
        '
        Me.Label_DGM3.AutoSize = True
        Me.Label_DGM3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DGM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DGM3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM3.Location = New System.Drawing.Point(6, 25)
        Me.Label_DGM3.Name = "Label_DGM3"
        Me.Label_DGM3.Size = New System.Drawing.Size(157, 22)
        Me.Label_DGM3.TabIndex = 1214
        Me.Label_DGM3.Text = "Dry Gas Meter 3/3"
        '
        'Panel_DGM_Main_3
        '
        Me.Panel_DGM_Main_3.Controls.Add(Me.TextBox_Est_B3)
        Me.Panel_DGM_Main_3.Controls.Add(Me.Label135)
        Me.Panel_DGM_Main_3.Controls.Add(Me.Label_Flow_Rate_Min3)
        Me.Panel_DGM_Main_3.Controls.Add(Me.Label_Flow_Rate_Unit3)
        Me.Panel_DGM_Main_3.Controls.Add(Me.Label_Est_1_B3)
        Me.Panel_DGM_Main_3.Location = New System.Drawing.Point(724, 7)
        Me.Panel_DGM_Main_3.Name = "Panel_DGM_Main_3"
        Me.Panel_DGM_Main_3.Size = New System.Drawing.Size(133, 94)
        Me.Panel_DGM_Main_3.TabIndex = 1276
        Me.Panel_DGM_Main_3.Visible = False
        '
        'TextBox_Est_B3
        '
        Me.TextBox_Est_B3.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Est_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox_Est_B3.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Est_B3.Location = New System.Drawing.Point(0, 60)
        Me.TextBox_Est_B3.Name = "TextBox_Est_B3"
        Me.TextBox_Est_B3.Size = New System.Drawing.Size(133, 16)
        Me.TextBox_Est_B3.TabIndex = 1278
        Me.TextBox_Est_B3.Text = "-?-"
        Me.TextBox_Est_B3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label135.Location = New System.Drawing.Point(1, 1)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(76, 20)
        Me.Label135.TabIndex = 1275
        Me.Label135.Text = "Flow Rate"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_Rate_Min3
        '
        Me.Label_Flow_Rate_Min3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Flow_Rate_Min3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Min3.Location = New System.Drawing.Point(30, 21)
        Me.Label_Flow_Rate_Min3.Name = "Label_Flow_Rate_Min3"
        Me.Label_Flow_Rate_Min3.Size = New System.Drawing.Size(76, 20)
        Me.Label_Flow_Rate_Min3.TabIndex = 1273
        Me.Label_Flow_Rate_Min3.Text = "0.0"
        Me.Label_Flow_Rate_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Rate_Unit3
        '
        Me.Label_Flow_Rate_Unit3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Unit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit3.Location = New System.Drawing.Point(68, 0)
        Me.Label_Flow_Rate_Unit3.Name = "Label_Flow_Rate_Unit3"
        Me.Label_Flow_Rate_Unit3.Size = New System.Drawing.Size(54, 20)
        Me.Label_Flow_Rate_Unit3.TabIndex = 1274
        Me.Label_Flow_Rate_Unit3.Text = "(LPM)"
        Me.Label_Flow_Rate_Unit3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Est_1_B3
        '
        Me.Label_Est_1_B3.AutoSize = True
        Me.Label_Est_1_B3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_1_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_1_B3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_1_B3.Location = New System.Drawing.Point(12, 41)
        Me.Label_Est_1_B3.Name = "Label_Est_1_B3"
        Me.Label_Est_1_B3.Size = New System.Drawing.Size(110, 17)
        Me.Label_Est_1_B3.TabIndex = 62
        Me.Label_Est_1_B3.Text = "Time Remaining"
        Me.Label_Est_1_B3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_1_B3.Visible = False
        '
        'Panel_DGM_B2
        '
        Me.Panel_DGM_B2.BackColor = System.Drawing.Color.White
        Me.Panel_DGM_B2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_DGM_B2.Controls.Add(Me.PictureBox_DGM2)
        Me.Panel_DGM_B2.Controls.Add(Me.Button_DGM_Accept2)
        Me.Panel_DGM_B2.Controls.Add(Me.Button_DGM2)
        Me.Panel_DGM_B2.Controls.Add(Me.Panel_DGM_Main2)
        Me.Panel_DGM_B2.Controls.Add(Me.Panel8)
        Me.Panel_DGM_B2.Controls.Add(Me.Label_DGM2)
        Me.Panel_DGM_B2.Controls.Add(Me.Panel_DGM_Main_2)
        Me.Panel_DGM_B2.Location = New System.Drawing.Point(5, 1398)
        Me.Panel_DGM_B2.Name = "Panel_DGM_B2"
        Me.Panel_DGM_B2.Size = New System.Drawing.Size(920, 226)
        Me.Panel_DGM_B2.TabIndex = 1259
        '
        'PictureBox_DGM2
        '
        Me.PictureBox_DGM2.Image = My.Resources.Resources.Check_AliceBlue
        Me.PictureBox_DGM2.Location = New System.Drawing.Point(167, 24)
        Me.PictureBox_DGM2.Name = "PictureBox_DGM2"
        Me.PictureBox_DGM2.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_DGM2.TabIndex = 1267
        Me.PictureBox_DGM2.TabStop = False
        Me.PictureBox_DGM2.Visible = False
        '
        'Button_DGM_Accept2
        '
        Me.Button_DGM_Accept2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
