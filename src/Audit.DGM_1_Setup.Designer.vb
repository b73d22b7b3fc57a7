Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date.ForeColor = System.Drawing.Color.Black
        Me.Label_Date.Location = New System.Drawing.Point(618, 32)
        Me.Label_Date.Name = "Label_Date"
        Me.Label_Date.Size = New System.Drawing.Size(134, 17)
        Me.Label_Date.TabIndex = 128
        Me.Label_Date.Text = "Date: 11/11/1111"
        '
        'Label_Title
        '
        Me.Label_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Title.Location = New System.Drawing.Point(159, 3)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(590, 24)
        Me.Label_Title.TabIndex = 125
        Me.Label_Title.Text = "XC5000 Audit - Console Sr# 1234567890 Test Console"
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DGM_B1
        '
        Me.Panel_DGM_B1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_DGM_B1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_DGM_B1.Controls.Add(Me.PictureBox_DGM1)
        Me.Panel_DGM_B1.Controls.Add(Me.Button_DGM_Accept1)
        Me.Panel_DGM_B1.Controls.Add(Me.Label24)
        Me.Panel_DGM_B1.Controls.Add(Me.Button_DGM1)
        Me.Panel_DGM_B1.Controls.Add(Me.Panel_DGM_Main1)
        Me.Panel_DGM_B1.Controls.Add(Me.Panel_DGM_Top)
        Me.Panel_DGM_B1.Controls.Add(Me.Label_DGM1)
        Me.Panel_DGM_B1.Controls.Add(Me.Panel_DGM_Main_1)
        Me.Panel_DGM_B1.Location = New System.Drawing.Point(5, 1158)
        Me.Panel_DGM_B1.Name = "Panel_DGM_B1"
        Me.Panel_DGM_B1.Size = New System.Drawing.Size(920, 242)
        Me.Panel_DGM_B1.TabIndex = 1018
        '
        'PictureBox_DGM1
        '
        Me.PictureBox_DGM1.Image = Global.WelteTra.My.Resources.Resources.Check_AliceBlue
        Me.PictureBox_DGM1.Location = New System.Drawing.Point(169, 26)
        Me.PictureBox_DGM1.Name = "PictureBox_DGM1"
        Me.PictureBox_DGM1.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_DGM1.TabIndex = 1267
        Me.PictureBox_DGM1.TabStop = False
        Me.PictureBox_DGM1.Visible = False
        '
        'Button_DGM_Accept1
        '
        Me.Button_DGM_Accept1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM_Accept1.Location = New System.Drawing.Point(596, 22)
        Me.Button_DGM_Accept1.Name = "Button_DGM_Accept1"
        Me.Button_DGM_Accept1.Size = New System.Drawing.Size(73, 26)
        Me.Button_DGM_Accept1.TabIndex = 1265
        Me.Button_DGM_Accept1.Text = "Accept"
        Me.Button_DGM_Accept1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label24.Location = New System.Drawing.Point(41, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(157, 15)
        Me.Label24.TabIndex = 1271
        Me.Label24.Text = "Select Type of Reference ->"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Visible = False
        '
        'Button_DGM1
        '
        Me.Button_DGM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM1.Location = New System.Drawing.Point(744, 204)
        Me.Button_DGM1.Name = "Button_DGM1"
        Me.Button_DGM1.Size = New System.Drawing.Size(97, 29)
        Me.Button_DGM1.TabIndex = 30
        Me.Button_DGM1.Text = "Start Audit"
        Me.Button_DGM1.UseVisualStyleBackColor = True
        Me.Button_DGM1.Visible = False
        '
        'Panel_DGM_Main1
        '
        Me.Panel_DGM_Main1.Controls.Add(Me.CheckBox_Vol_Already_Std_1)
        Me.Panel_DGM_Main1.Controls.Add(Me.ProgressBar1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Flow_Rate_Unit_1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_Target_Flowrate1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Target_Flow_Rate)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_DGM_Temp1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label37)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_WTM_Total1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_WTM_Gamma1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_DGM_Temp_1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Encoder1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Complete_B1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_Vol2Test1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Per1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_DGM_Result1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_1_B1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Diff1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Panel24)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_DGM_End_B)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_WTM_TC_Avg1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_TC_End1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Gammar_Dif1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_WTM_End1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label134)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Encoder_1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_TC_Start1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_RFD_Temp1)
        Me.Panel_DGM_Main1.Controls.Add(Me.TextBox_WTM_Start1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_RFD_Start1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Calib_Gamma1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Vol_2_Test1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_DGM_Gamma1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Audit1_Gamma1)
        Me.Panel_DGM_Main1.Controls.Add(Me.Label_Audit_Gamma1)
        Me.Panel_DGM_Main1.Enabled = False
        Me.Panel_DGM_Main1.Location = New System.Drawing.Point(-1, 103)
        Me.Panel_DGM_Main1.Name = "Panel_DGM_Main1"
        Me.Panel_DGM_Main1.Size = New System.Drawing.Size(870, 135)
        Me.Panel_DGM_Main1.TabIndex = 1269
        '
        'CheckBox_Vol_Already_Std_1
        '
        Me.CheckBox_Vol_Already_Std_1.AutoSize = True
        Me.CheckBox_Vol_Already_Std_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.CheckBox_Vol_Already_Std_1.Location = New System.Drawing.Point(80, 51)
        Me.CheckBox_Vol_Already_Std_1.Name = "CheckBox_Vol_Already_Std_1"
        Me.CheckBox_Vol_Already_Std_1.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox_Vol_Already_Std_1.TabIndex = 1279
        Me.CheckBox_Vol_Already_Std_1.Text = "Volume Already Standardized"
        Me.CheckBox_Vol_Already_Std_1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(729, 44)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(121, 4)
        Me.ProgressBar1.TabIndex = 1278
        '
        'Label_Flow_Rate_Unit_1
        '
        Me.Label_Flow_Rate_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit_1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit_1.Location = New System.Drawing.Point(823, 49)
        Me.Label_Flow_Rate_Unit_1.Name = "Label_Flow_Rate_Unit_1"
        Me.Label_Flow_Rate_Unit_1.Size = New System.Drawing.Size(47, 20)
        Me.Label_Flow_Rate_Unit_1.TabIndex = 1277
        Me.Label_Flow_Rate_Unit_1.Text = "(LPM)"
        Me.Label_Flow_Rate_Unit_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_Flowrate1
        '
        Me.TextBox_Target_Flowrate1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Target_Flowrate1.Enabled = False
        Me.TextBox_Target_Flowrate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_Flowrate1.Location = New System.Drawing.Point(769, 73)
        Me.TextBox_Target_Flowrate1.Name = "TextBox_Target_Flowrate1"
        Me.TextBox_Target_Flowrate1.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Target_Flowrate1.TabIndex = 1277
        Me.TextBox_Target_Flowrate1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Target_Flow_Rate
        '
        Me.Label_Target_Flow_Rate.AutoSize = True
        Me.Label_Target_Flow_Rate.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_Flow_Rate.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Target_Flow_Rate.Location = New System.Drawing.Point(712, 51)
        Me.Label_Target_Flow_Rate.Name = "Label_Target_Flow_Rate"
        Me.Label_Target_Flow_Rate.Size = New System.Drawing.Size(116, 17)
        Me.Label_Target_Flow_Rate.TabIndex = 1275
        Me.Label_Target_Flow_Rate.Text = "Target Flow Rate"
        Me.Label_Target_Flow_Rate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_Temp1
        '
        Me.Label_DGM_Temp1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Temp1.Location = New System.Drawing.Point(513, 79)
        Me.Label_DGM_Temp1.Name = "Label_DGM_Temp1"
        Me.Label_DGM_Temp1.Size = New System.Drawing.Size(141, 16)
        Me.Label_DGM_Temp1.TabIndex = 65
        Me.Label_DGM_Temp1.Text = "DGM Temp.(°F):"
        Me.Label_DGM_Temp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label37.Location = New System.Drawing.Point(645, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 17)
        Me.Label37.TabIndex = 1274
        Me.Label37.Text = "Final"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Visible = False
        '
        'Label_WTM_Total1
        '
        Me.Label_WTM_Total1.BackColor = System.Drawing.Color.Transparent
        Me.Label_WTM_Total1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total1.Location = New System.Drawing.Point(630, 24)
        Me.Label_WTM_Total1.Name = "Label_WTM_Total1"
        Me.Label_WTM_Total1.Size = New System.Drawing.Size(73, 23)
        Me.Label_WTM_Total1.TabIndex = 1273
        Me.Label_WTM_Total1.Text = "0"
        Me.Label_WTM_Total1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_WTM_Total1.Visible = False
        '
        'TextBox_WTM_Gamma1
        '
        Me.TextBox_WTM_Gamma1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Gamma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma1.Location = New System.Drawing.Point(185, 25)
        Me.TextBox_WTM_Gamma1.Name = "TextBox_WTM_Gamma1"
        Me.TextBox_WTM_Gamma1.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_WTM_Gamma1.TabIndex = 25
        '
        'Label_DGM_Temp_1
        '
        Me.Label_DGM_Temp_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_1.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_1.Location = New System.Drawing.Point(644, 79)
        Me.Label_DGM_Temp_1.Name = "Label_DGM_Temp_1"
        Me.Label_DGM_Temp_1.Size = New System.Drawing.Size(58, 23)
        Me.Label_DGM_Temp_1.TabIndex = 129
        Me.Label_DGM_Temp_1.Text = "30"
        Me.Label_DGM_Temp_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Encoder1
        '
        Me.Label_Encoder1.AutoSize = True
        Me.Label_Encoder1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder1.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder1.Location = New System.Drawing.Point(430, 79)
        Me.Label_Encoder1.Name = "Label_Encoder1"
        Me.Label_Encoder1.Size = New System.Drawing.Size(31, 17)
        Me.Label_Encoder1.TabIndex = 44
        Me.Label_Encoder1.Text = "0.0"
        Me.Label_Encoder1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Complete_B1
        '
        Me.Label_Complete_B1.AutoSize = True
        Me.Label_Complete_B1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_B1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Complete_B1.Location = New System.Drawing.Point(760, 3)
        Me.Label_Complete_B1.Name = "Label_Complete_B1"
        Me.Label_Complete_B1.Size = New System.Drawing.Size(67, 17)
        Me.Label_Complete_B1.TabIndex = 61
        Me.Label_Complete_B1.Text = "Complete"
        Me.Label_Complete_B1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Complete_B1.Visible = False
        '
        'TextBox_Vol2Test1
        '
        Me.TextBox_Vol2Test1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vol2Test1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test1.Location = New System.Drawing.Point(185, 77)
        Me.TextBox_Vol2Test1.Name = "TextBox_Vol2Test1"
        Me.TextBox_Vol2Test1.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_Vol2Test1.TabIndex = 27
        '
        'Label_Per1
        '
        Me.Label_Per1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Per1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Per1.Location = New System.Drawing.Point(755, 23)
        Me.Label_Per1.Name = "Label_Per1"
        Me.Label_Per1.Size = New System.Drawing.Size(80, 16)
        Me.Label_Per1.TabIndex = 58
        Me.Label_Per1.Text = "33.3%"
        Me.Label_Per1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Per1.Visible = False
        '
        'Label_DGM_Result1
        '
        Me.Label_DGM_Result1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result1.Location = New System.Drawing.Point(631, 112)
        Me.Label_DGM_Result1.Name = "Label_DGM_Result1"
        Me.Label_DGM_Result1.Size = New System.Drawing.Size(69, 17)
        Me.Label_DGM_Result1.TabIndex = 132
        Me.Label_DGM_Result1.Text = "-?-"
        Me.Label_DGM_Result1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DGM_Result1.Visible = False
        '
        'Label_1_B1
        '
        Me.Label_1_B1.BackColor = System.Drawing.Color.Transparent
        Me.Label_1_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_B1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_1_B1.Location = New System.Drawing.Point(44, 27)
        Me.Label_1_B1.Name = "Label_1_B1"
        Me.Label_1_B1.Size = New System.Drawing.Size(140, 17)
        Me.Label_1_B1.TabIndex = 53
        Me.Label_1_B1.Text = "*RFD (Gamma):"
        Me.Label_1_B1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff1
        '
        Me.Label_Diff1.AutoSize = True
        Me.Label_Diff1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Diff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff1.Location = New System.Drawing.Point(525, 112)
        Me.Label_Diff1.Name = "Label_Diff1"
        Me.Label_Diff1.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff1.TabIndex = 131
        Me.Label_Diff1.Text = "-?-"
        Me.Label_Diff1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(154, 107)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(418, 1)
        Me.Panel24.TabIndex = 56
        '
        'Label_DGM_End_B
        '
        Me.Label_DGM_End_B.AutoSize = True
        Me.Label_DGM_End_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_End_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_End_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_End_B.Location = New System.Drawing.Point(528, 3)
        Me.Label_DGM_End_B.Name = "Label_DGM_End_B"
        Me.Label_DGM_End_B.Size = New System.Drawing.Size(36, 17)
        Me.Label_DGM_End_B.TabIndex = 40
        Me.Label_DGM_End_B.Text = "End"
        '
        'Label_WTM_TC_Avg1
        '
        Me.Label_WTM_TC_Avg1.BackColor = System.Drawing.Color.Transparent
        Me.Label_WTM_TC_Avg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg1.Location = New System.Drawing.Point(654, 51)
        Me.Label_WTM_TC_Avg1.Name = "Label_WTM_TC_Avg1"
        Me.Label_WTM_TC_Avg1.Size = New System.Drawing.Size(48, 23)
        Me.Label_WTM_TC_Avg1.TabIndex = 47
        Me.Label_WTM_TC_Avg1.Text = "0"
        Me.Label_WTM_TC_Avg1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_WTM_TC_Avg1.Visible = False
        '
        'TextBox_TC_End1
        '
        Me.TextBox_TC_End1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_End1.Enabled = False
        Me.TextBox_TC_End1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End1.Location = New System.Drawing.Point(530, 51)
        Me.TextBox_TC_End1.Name = "TextBox_TC_End1"
        Me.TextBox_TC_End1.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_End1.TabIndex = 32
        '
        'Label_Gammar_Dif1
        '
        Me.Label_Gammar_Dif1.AutoSize = True
        Me.Label_Gammar_Dif1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Gammar_Dif1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gammar_Dif1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gammar_Dif1.Location = New System.Drawing.Point(482, 113)
        Me.Label_Gammar_Dif1.Name = "Label_Gammar_Dif1"
        Me.Label_Gammar_Dif1.Size = New System.Drawing.Size(38, 17)
        Me.Label_Gammar_Dif1.TabIndex = 130
        Me.Label_Gammar_Dif1.Text = "Diff:"
        Me.Label_Gammar_Dif1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_End1
        '
        Me.TextBox_WTM_End1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_End1.Enabled = False
        Me.TextBox_WTM_End1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End1.Location = New System.Drawing.Point(530, 24)
        Me.TextBox_WTM_End1.Name = "TextBox_WTM_End1"
        Me.TextBox_WTM_End1.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End1.TabIndex = 31
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label134.Location = New System.Drawing.Point(428, 3)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(43, 17)
        Me.Label134.TabIndex = 34
        Me.Label134.Text = "Start"
        '
        'Label_Encoder_1
        '
        Me.Label_Encoder_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Encoder_1.Location = New System.Drawing.Point(262, 79)
        Me.Label_Encoder_1.Name = "Label_Encoder_1"
        Me.Label_Encoder_1.Size = New System.Drawing.Size(170, 16)
        Me.Label_Encoder_1.TabIndex = 33
        Me.Label_Encoder_1.Text = "Console Volume (m3):"
        Me.Label_Encoder_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_Start1
        '
        Me.TextBox_TC_Start1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_Start1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start1.Location = New System.Drawing.Point(431, 51)
        Me.TextBox_TC_Start1.Name = "TextBox_TC_Start1"
        Me.TextBox_TC_Start1.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_Start1.TabIndex = 29
        '
        'Label_RFD_Temp1
        '
        Me.Label_RFD_Temp1.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Temp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Temp1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Temp1.Location = New System.Drawing.Point(275, 51)
        Me.Label_RFD_Temp1.Name = "Label_RFD_Temp1"
        Me.Label_RFD_Temp1.Size = New System.Drawing.Size(156, 18)
        Me.Label_RFD_Temp1.TabIndex = 30
        Me.Label_RFD_Temp1.Text = "*RFD Temp. (°F):"
        Me.Label_RFD_Temp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Start1
        '
        Me.TextBox_WTM_Start1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Start1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start1.Location = New System.Drawing.Point(431, 24)
        Me.TextBox_WTM_Start1.Name = "TextBox_WTM_Start1"
        Me.TextBox_WTM_Start1.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start1.TabIndex = 28
        Me.TextBox_WTM_Start1.Text = "0"
        '
        'Label_RFD_Start1
        '
        Me.Label_RFD_Start1.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Start1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Start1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Start1.Location = New System.Drawing.Point(275, 24)
        Me.Label_RFD_Start1.Name = "Label_RFD_Start1"
        Me.Label_RFD_Start1.Size = New System.Drawing.Size(154, 18)
        Me.Label_RFD_Start1.TabIndex = 28
        Me.Label_RFD_Start1.Text = "*RFD Vol. (cf):"
        Me.Label_RFD_Start1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Calib_Gamma1
        '
        Me.Label_Calib_Gamma1.AutoSize = True
        Me.Label_Calib_Gamma1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Calib_Gamma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_Gamma1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Calib_Gamma1.Location = New System.Drawing.Point(38, 113)
        Me.Label_Calib_Gamma1.Name = "Label_Calib_Gamma1"
        Me.Label_Calib_Gamma1.Size = New System.Drawing.Size(146, 17)
        Me.Label_Calib_Gamma1.TabIndex = 25
        Me.Label_Calib_Gamma1.Text = "Calibrated Gamma:"
        Me.Label_Calib_Gamma1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_2_Test1
        '
        Me.Label_Vol_2_Test1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_2_Test1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_2_Test1.ForeColor = System.Drawing.Color.Black
        Me.Label_Vol_2_Test1.Location = New System.Drawing.Point(44, 79)
        Me.Label_Vol_2_Test1.Name = "Label_Vol_2_Test1"
        Me.Label_Vol_2_Test1.Size = New System.Drawing.Size(140, 17)
        Me.Label_Vol_2_Test1.TabIndex = 23
        Me.Label_Vol_2_Test1.Text = "Vol. To Test (cf):"
        Me.Label_Vol_2_Test1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma1
        '
        Me.Label_DGM_Gamma1.AutoSize = True
        Me.Label_DGM_Gamma1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Gamma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Gamma1.Location = New System.Drawing.Point(182, 113)
        Me.Label_DGM_Gamma1.Name = "Label_DGM_Gamma1"
        Me.Label_DGM_Gamma1.Size = New System.Drawing.Size(29, 17)
        Me.Label_DGM_Gamma1.TabIndex = 13
        Me.Label_DGM_Gamma1.Text = "-?-"
        Me.Label_DGM_Gamma1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Audit1_Gamma1
        '
        Me.Label_Audit1_Gamma1.AutoSize = True
        Me.Label_Audit1_Gamma1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Audit1_Gamma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit1_Gamma1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit1_Gamma1.Location = New System.Drawing.Point(269, 113)
        Me.Label_Audit1_Gamma1.Name = "Label_Audit1_Gamma1"
        Me.Label_Audit1_Gamma1.Size = New System.Drawing.Size(109, 17)
        Me.Label_Audit1_Gamma1.TabIndex = 52
        Me.Label_Audit1_Gamma1.Text = "Audit Gamma:"
        Me.Label_Audit1_Gamma1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Audit_Gamma1
        '
        Me.Label_Audit_Gamma1.AutoSize = True
        Me.Label_Audit_Gamma1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Audit_Gamma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma1.Location = New System.Drawing.Point(376, 113)
        Me.Label_Audit_Gamma1.Name = "Label_Audit_Gamma1"
        Me.Label_Audit_Gamma1.Size = New System.Drawing.Size(29, 17)
        Me.Label_Audit_Gamma1.TabIndex = 55
        Me.Label_Audit_Gamma1.Text = "-?-"
        Me.Label_Audit_Gamma1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_DGM_Top
        '
        Me.Panel_DGM_Top.Controls.Add(Me.Label22)
        Me.Panel_DGM_Top.Controls.Add(Me.Label_DGM_ID)
        Me.Panel_DGM_Top.Controls.Add(Me.RadioButton_Using_DGM1)
        Me.Panel_DGM_Top.Controls.Add(Me.Label139)
        Me.Panel_DGM_Top.Controls.Add(Me.TextBox_DGM_Variation1)
        Me.Panel_DGM_Top.Controls.Add(Me.RadioButton_Using_Orifice1)
        Me.Panel_DGM_Top.Controls.Add(Me.Label18)
        Me.Panel_DGM_Top.Controls.Add(Me.Label20)
        Me.Panel_DGM_Top.Controls.Add(Me.Panel2)
        Me.Panel_DGM_Top.Location = New System.Drawing.Point(193, 18)
        Me.Panel_DGM_Top.Name = "Panel_DGM_Top"
        Me.Panel_DGM_Top.Size = New System.Drawing.Size(502, 82)
        Me.Panel_DGM_Top.TabIndex = 1268
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label22.Location = New System.Drawing.Point(178, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 17)
        Me.Label22.TabIndex = 1271
        Me.Label22.Text = "*RFD"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_ID
        '
        Me.Label_DGM_ID.AutoSize = True
        Me.Label_DGM_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_ID.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM_ID.Location = New System.Drawing.Point(62, 12)
        Me.Label_DGM_ID.Name = "Label_DGM_ID"
        Me.Label_DGM_ID.Size = New System.Drawing.Size(109, 16)
        Me.Label_DGM_ID.TabIndex = 12
        Me.Label_DGM_ID.Text = "123456789 12345"
        Me.Label_DGM_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Using_DGM1
        '
        Me.RadioButton_Using_DGM1.AutoSize = True
        Me.RadioButton_Using_DGM1.Checked = True
        Me.RadioButton_Using_DGM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Using_DGM1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton_Using_DGM1.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton_Using_DGM1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_Using_DGM1.Name = "RadioButton_Using_DGM1"
        Me.RadioButton_Using_DGM1.Size = New System.Drawing.Size(384, 21)
        Me.RadioButton_Using_DGM1.TabIndex = 658
        Me.RadioButton_Using_DGM1.TabStop = True
        Me.RadioButton_Using_DGM1.Text = "Reference Flow Device (*RFD   - such as Dry Gas Meter)"
        Me.RadioButton_Using_DGM1.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label139.Location = New System.Drawing.Point(3, 12)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(56, 16)
        Me.Label139.TabIndex = 26
        Me.Label139.Text = "Serial #:"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_DGM_Variation1
        '
        Me.TextBox_DGM_Variation1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_DGM_Variation1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Variation1.Location = New System.Drawing.Point(344, 7)
        Me.TextBox_DGM_Variation1.Name = "TextBox_DGM_Variation1"
        Me.TextBox_DGM_Variation1.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_DGM_Variation1.TabIndex = 1265
        Me.TextBox_DGM_Variation1.Text = "5.0"
        Me.TextBox_DGM_Variation1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton_Using_Orifice1
        '
        Me.RadioButton_Using_Orifice1.AutoSize = True
        Me.RadioButton_Using_Orifice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Using_Orifice1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton_Using_Orifice1.Location = New System.Drawing.Point(405, 33)
        Me.RadioButton_Using_Orifice1.Name = "RadioButton_Using_Orifice1"
        Me.RadioButton_Using_Orifice1.Size = New System.Drawing.Size(67, 21)
        Me.RadioButton_Using_Orifice1.TabIndex = 657
        Me.RadioButton_Using_Orifice1.Text = "Orifice"
        Me.RadioButton_Using_Orifice1.UseVisualStyleBackColor = True
        Me.RadioButton_Using_Orifice1.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(377, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 17)
        Me.Label18.TabIndex = 1267
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(197, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 21)
        Me.Label20.TabIndex = 1266
        Me.Label20.Text = "Maximum Variation: ±"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(8, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(145, 27)
        Me.Panel2.TabIndex = 1264
        '
        'Label_DGM1
        '
        Me.Label_DGM1.AutoSize = True
        Me.Label_DGM1.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DGM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DGM1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM1.Location = New System.Drawing.Point(6, 27)
        Me.Label_DGM1.Name = "Label_DGM1"
        Me.Label_DGM1.Size = New System.Drawing.Size(157, 22)
        Me.Label_DGM1.TabIndex = 1214
        Me.Label_DGM1.Text = "Dry Gas Meter 1/3"
        '
        'Panel_DGM_Main_1
        '
        Me.Panel_DGM_Main_1.Controls.Add(Me.TextBox_Est_B1)
        Me.Panel_DGM_Main_1.Controls.Add(Me.Label6)
        Me.Panel_DGM_Main_1.Controls.Add(Me.Label_Flow_Rate_Min1)
        Me.Panel_DGM_Main_1.Controls.Add(Me.Label_Flow_Rate_Unit1)
        Me.Panel_DGM_Main_1.Controls.Add(Me.Label_Est_1_B1)
        Me.Panel_DGM_Main_1.Location = New System.Drawing.Point(724, 23)
        Me.Panel_DGM_Main_1.Name = "Panel_DGM_Main_1"
        Me.Panel_DGM_Main_1.Size = New System.Drawing.Size(133, 94)
        Me.Panel_DGM_Main_1.TabIndex = 1276
        Me.Panel_DGM_Main_1.Visible = False
        '
        'TextBox_Est_B1
        '
        Me.TextBox_Est_B1.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Est_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox_Est_B1.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Est_B1.Location = New System.Drawing.Point(0, 59)
        Me.TextBox_Est_B1.Name = "TextBox_Est_B1"
        Me.TextBox_Est_B1.Size = New System.Drawing.Size(133, 16)
        Me.TextBox_Est_B1.TabIndex = 1277
        Me.TextBox_Est_B1.Text = "-?-"
        Me.TextBox_Est_B1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(1, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 20)
        Me.Label6.TabIndex = 1275
        Me.Label6.Text = "Flow Rate"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_Rate_Min1
        '
        Me.Label_Flow_Rate_Min1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Flow_Rate_Min1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Min1.Location = New System.Drawing.Point(30, 21)
        Me.Label_Flow_Rate_Min1.Name = "Label_Flow_Rate_Min1"
        Me.Label_Flow_Rate_Min1.Size = New System.Drawing.Size(76, 20)
        Me.Label_Flow_Rate_Min1.TabIndex = 1273
        Me.Label_Flow_Rate_Min1.Text = "0.0"
        Me.Label_Flow_Rate_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Rate_Unit1
        '
        Me.Label_Flow_Rate_Unit1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Rate_Unit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit1.Location = New System.Drawing.Point(68, 0)
        Me.Label_Flow_Rate_Unit1.Name = "Label_Flow_Rate_Unit1"
        Me.Label_Flow_Rate_Unit1.Size = New System.Drawing.Size(54, 20)
        Me.Label_Flow_Rate_Unit1.TabIndex = 1274
        Me.Label_Flow_Rate_Unit1.Text = "(LPM)"
        Me.Label_Flow_Rate_Unit1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Est_1_B1
        '
        Me.Label_Est_1_B1.AutoSize = True
        Me.Label_Est_1_B1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_1_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_1_B1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_1_B1.Location = New System.Drawing.Point(12, 41)
        Me.Label_Est_1_B1.Name = "Label_Est_1_B1"
        Me.Label_Est_1_B1.Size = New System.Drawing.Size(110, 17)
        Me.Label_Est_1_B1.TabIndex = 62
        Me.Label_Est_1_B1.Text = "Time Remaining"
        Me.Label_Est_1_B1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_1_B1.Visible = False
        '
        'Audit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(945, 570)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Audit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Audit"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Audit.ResumeLayout(False)
        Me.Panel_Audit.PerformLayout()
        Me.Panel_TC.ResumeLayout(False)
        Me.Panel_TC.PerformLayout()
        Me.Panel_TC_2_Row1.ResumeLayout(False)
        Me.Panel_TC_2_Row1.PerformLayout()
        Me.Panel_TC_1_Row1.ResumeLayout(False)
        Me.Panel_TC_1_Row1.PerformLayout()
        Me.Panel_TC_2_Row8.ResumeLayout(False)
        Me.Panel_TC_2_Row8.PerformLayout()
        Me.Panel_TC_2_Row7.ResumeLayout(False)
        Me.Panel_TC_2_Row7.PerformLayout()
        Me.Panel_TC_2_Row6.ResumeLayout(False)
        Me.Panel_TC_2_Row6.PerformLayout()
        Me.Panel_TC_2_Row5.ResumeLayout(False)
        Me.Panel_TC_2_Row5.PerformLayout()
        Me.Panel_TC_2_Row4.ResumeLayout(False)
        Me.Panel_TC_2_Row4.PerformLayout()
        Me.Panel_TC_2_Row3.ResumeLayout(False)
        Me.Panel_TC_2_Row3.PerformLayout()
        Me.Panel_TC_2_Row2.ResumeLayout(False)
        Me.Panel_TC_2_Row2.PerformLayout()
        Me.Panel_TC_1_Row8.ResumeLayout(False)
        Me.Panel_TC_1_Row8.PerformLayout()
        Me.Panel_TC_1_Row7.ResumeLayout(False)
        Me.Panel_TC_1_Row7.PerformLayout()
        Me.Panel_TC_1_Row6.ResumeLayout(False)
        Me.Panel_TC_1_Row6.PerformLayout()
        Me.Panel_TC_1_Row5.ResumeLayout(False)
        Me.Panel_TC_1_Row5.PerformLayout()
        Me.Panel_TC_1_Row4.ResumeLayout(False)
        Me.Panel_TC_1_Row4.PerformLayout()
        Me.Panel_TC_1_Row3.ResumeLayout(False)
        Me.Panel_TC_1_Row3.PerformLayout()
        Me.Panel_TC_1_Row2.ResumeLayout(False)
        Me.Panel_TC_1_Row2.PerformLayout()
        CType(Me.PictureBox_TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Delta_P.ResumeLayout(False)
        Me.Panel_Delta_P.PerformLayout()
        Me.Panel_Del_P_Row8.ResumeLayout(False)
        Me.Panel_Del_P_Row8.PerformLayout()
        Me.Panel_Del_P_Row14.ResumeLayout(False)
        Me.Panel_Del_P_Row14.PerformLayout()
        Me.Panel_Del_P_Row13.ResumeLayout(False)
        Me.Panel_Del_P_Row13.PerformLayout()
        Me.Panel_Del_P_Row12.ResumeLayout(False)
        Me.Panel_Del_P_Row12.PerformLayout()
        Me.Panel_Del_P_Row11.ResumeLayout(False)
        Me.Panel_Del_P_Row11.PerformLayout()
        Me.Panel_Del_P_Row10.ResumeLayout(False)
        Me.Panel_Del_P_Row10.PerformLayout()
        Me.Panel_Del_P_Row9.ResumeLayout(False)
        Me.Panel_Del_P_Row9.PerformLayout()
        CType(Me.PictureBox_Del_P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Del_P_Row1.ResumeLayout(False)
        Me.Panel_Del_P_Row1.PerformLayout()
        Me.Panel_Del_P_Row7.ResumeLayout(False)
        Me.Panel_Del_P_Row7.PerformLayout()
        Me.Panel_Del_P_Row6.ResumeLayout(False)
        Me.Panel_Del_P_Row6.PerformLayout()
        Me.Panel_Del_P_Row5.ResumeLayout(False)
        Me.Panel_Del_P_Row5.PerformLayout()
        Me.Panel_Del_P_Row4.ResumeLayout(False)
        Me.Panel_Del_P_Row4.PerformLayout()
        Me.Panel_Del_P_Row3.ResumeLayout(False)
        Me.Panel_Del_P_Row3.PerformLayout()
        Me.Panel_Del_P_Row2.ResumeLayout(False)
        Me.Panel_Del_P_Row2.PerformLayout()
        Me.Panel_Del_H.ResumeLayout(False)
        Me.Panel_Del_H.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel_Baro_Row.ResumeLayout(False)
        Me.Panel_Baro_Row.PerformLayout()
        CType(Me.PictureBox_Baro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Del_H_Row7.ResumeLayout(False)
        Me.Panel_Del_H_Row7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel_Del_H_Row6.ResumeLayout(False)
        Me.Panel_Del_H_Row6.PerformLayout()
        Me.Panel_Del_H_Row5.ResumeLayout(False)
        Me.Panel_Del_H_Row5.PerformLayout()
        Me.Panel_Vac_Row2.ResumeLayout(False)
        Me.Panel_Vac_Row2.PerformLayout()
        Me.Panel_Vac_Row1.ResumeLayout(False)
        Me.Panel_Vac_Row1.PerformLayout()
        Me.Panel_Del_H_Row1.ResumeLayout(False)
        Me.Panel_Del_H_Row1.PerformLayout()
        Me.Panel_Del_H_Row4.ResumeLayout(False)
        Me.Panel_Del_H_Row4.PerformLayout()
        Me.Panel_Del_H_Row3.ResumeLayout(False)
        Me.Panel_Del_H_Row3.PerformLayout()
        Me.Panel_Del_H_Row2.ResumeLayout(False)
        Me.Panel_Del_H_Row2.PerformLayout()
        CType(Me.PictureBox_Vac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Del_H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Audit_Flow_Control.ResumeLayout(False)
        Me.Panel_Audit_Flow_Control.PerformLayout()
        CType(Me.TrackBar_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Bypass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_DGM_B3.ResumeLayout(False)
        Me.Panel_DGM_B3.PerformLayout()
        CType(Me.PictureBox_DGM3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGM_Main3.ResumeLayout(False)
        Me.Panel_DGM_Main3.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel_DGM_Main_3.ResumeLayout(False)
        Me.Panel_DGM_Main_3.PerformLayout()
        Me.Panel_DGM_B2.ResumeLayout(False)
        Me.Panel_DGM_B2.PerformLayout()
        CType(Me.PictureBox_DGM2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGM_Main2.ResumeLayout(False)
        Me.Panel_DGM_Main2.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel_DGM_Main_2.ResumeLayout(False)
        Me.Panel_DGM_Main_2.PerformLayout()
        Me.Panel_Bottom.ResumeLayout(False)
        Me.Panel_Bottom.PerformLayout()
        Me.Panel_Top.ResumeLayout(False)
        Me.Panel_Top.PerformLayout()
        CType(Me.PictureBox_X_Out, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGM_B1.ResumeLayout(False)
        Me.Panel_DGM_B1.PerformLayout()
        CType(Me.PictureBox_DGM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGM_Main1.ResumeLayout(False)
        Me.Panel_DGM_Main1.PerformLayout()
        Me.Panel_DGM_Top.ResumeLayout(False)
        Me.Panel_DGM_Top.PerformLayout()
        Me.Panel_DGM_Main_1.ResumeLayout(False)
        Me.Panel_DGM_Main_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
