Partial Class WelteTra
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelteTra))
        '
        'Label_Current_Port
        '
        Label_Current_Port.Size = New System.Drawing.Size(50, 33)
        Label_Current_Port.TabIndex = 662
        Label_Current_Port.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Point
        '
        Label_Current_Point.BackColor = System.Drawing.Color.Transparent
        Label_Current_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Current_Point.ForeColor = System.Drawing.Color.SaddleBrown
        Label_Current_Point.Location = New System.Drawing.Point(167, 66)
        Label_Current_Point.Name = "Label_Current_Point"
        Label_Current_Point.Size = New System.Drawing.Size(50, 33)
        Label_Current_Point.TabIndex = 663
        Label_Current_Point.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_
        '
        Label_Current_.BackColor = System.Drawing.Color.Transparent
        Label_Current_.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Current_.ForeColor = System.Drawing.Color.SaddleBrown
        Label_Current_.Location = New System.Drawing.Point(-9, 76)
        Label_Current_.Name = "Label_Current_"
        Label_Current_.Size = New System.Drawing.Size(99, 24)
        Label_Current_.TabIndex = 708
        Label_Current_.Text = "Sampling"
        Label_Current_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Next_
        '
        Label_Next_.BackColor = System.Drawing.Color.Transparent
        Label_Next_.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Next_.ForeColor = System.Drawing.Color.RoyalBlue
        Label_Next_.Location = New System.Drawing.Point(10, 108)
        Label_Next_.Name = "Label_Next_"
        Label_Next_.Size = New System.Drawing.Size(79, 24)
        Label_Next_.TabIndex = 685
        Label_Next_.Text = "Next"
        Label_Next_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Next_Port
        '
        Label_Next_Port.BackColor = System.Drawing.Color.Yellow
        Label_Next_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Next_Port.ForeColor = System.Drawing.Color.RoyalBlue
        Label_Next_Port.Location = New System.Drawing.Point(93, 99)
        Label_Next_Port.Name = "Label_Next_Port"
        Label_Next_Port.Size = New System.Drawing.Size(50, 33)
        Label_Next_Port.TabIndex = 688
        Label_Next_Port.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Next_Point
        '
        Label_Next_Point.BackColor = System.Drawing.Color.Transparent
        Label_Next_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Next_Point.ForeColor = System.Drawing.Color.RoyalBlue
        Label_Next_Point.Location = New System.Drawing.Point(167, 99)
        Label_Next_Point.Name = "Label_Next_Point"
        Label_Next_Point.Size = New System.Drawing.Size(50, 33)
        Label_Next_Point.TabIndex = 689
        Label_Next_Point.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Main)
        Me.TabControl1.Controls.Add(Me.Tab_Monitor)
        Me.TabControl1.Controls.Add(Me.Alerts)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.MinimumSize = New System.Drawing.Size(961, 560)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(961, 568)
        Me.TabControl1.TabIndex = 2
        '
        'Tab_Main
        '
        Me.Tab_Main.BackColor = System.Drawing.Color.Gainsboro
        Me.Tab_Main.BackgroundImage = CType(resources.GetObject("Tab_Main.BackgroundImage"), System.Drawing.Image)
        Me.Tab_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tab_Main.Controls.Add(Me.Label_Mem_Slot)
        Me.Tab_Main.Controls.Add(Me.Label_Job_Info)
        Me.Tab_Main.Controls.Add(Me.Label_File_Name_M)
        Me.Tab_Main.Controls.Add(Me.Panel_Job_Progress)
        Me.Tab_Main.Controls.Add(Me.Label_Uploading_Firmware)
        Me.Tab_Main.Controls.Add(Me.TextBox_Upload)
        Me.Tab_Main.Controls.Add(Me.Label_Version)
        Me.Tab_Main.Controls.Add(Me.Button_Main_End)
        Me.Tab_Main.Controls.Add(Me.Label_ROM_ID)
        Me.Tab_Main.Controls.Add(Me.Label_Now_Hidden)
        Me.Tab_Main.Controls.Add(Me.Panel_Rt_Buttons)
        Me.Tab_Main.Controls.Add(Me.Panel_Company)
        Me.Tab_Main.Location = New System.Drawing.Point(4, 29)
        Me.Tab_Main.Name = "Tab_Main"
        Me.Tab_Main.Size = New System.Drawing.Size(953, 535)
        Me.Tab_Main.TabIndex = 8
        Me.Tab_Main.Text = "Main"
        '
        'Label_Mem_Slot
        '
        Me.Label_Mem_Slot.AutoSize = True
        Me.Label_Mem_Slot.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mem_Slot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mem_Slot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Mem_Slot.Location = New System.Drawing.Point(7, 121)
        Me.Label_Mem_Slot.Name = "Label_Mem_Slot"
        Me.Label_Mem_Slot.Size = New System.Drawing.Size(10, 13)
        Me.Label_Mem_Slot.TabIndex = 717
        Me.Label_Mem_Slot.Text = "."
        Me.Label_Mem_Slot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Mem_Slot.Visible = False
        '
        'Label_Job_Info
        '
        Me.Label_Job_Info.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label_Job_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Job_Info.ForeColor = System.Drawing.Color.Black
        Me.Label_Job_Info.Location = New System.Drawing.Point(160, 259)
        Me.Label_Job_Info.Name = "Label_Job_Info"
        Me.Label_Job_Info.Size = New System.Drawing.Size(178, 24)
        Me.Label_Job_Info.TabIndex = 1
        Me.Label_Job_Info.Text = "JOB PROGRESS"
        Me.Label_Job_Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_File_Name_M
        '
        Me.Label_File_Name_M.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_File_Name_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_File_Name_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_File_Name_M.Location = New System.Drawing.Point(-3, 514)
        Me.Label_File_Name_M.Name = "Label_File_Name_M"
        Me.Label_File_Name_M.Size = New System.Drawing.Size(965, 23)
        Me.Label_File_Name_M.TabIndex = 712
        '
        'Panel_Job_Progress
        '
        Me.Panel_Job_Progress.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Job_Info)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Post_Leak_Test)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Export)
        Me.Panel_Job_Progress.Controls.Add(Me.Label_Now)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Pre_Console_Audit)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Job_Info)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Pre_Console_Audit)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Sample_Data)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Other_Pre_Test_Data)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Other_Pre_Test_Data)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Post_Leak_Test)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Pre_Leak_Tests)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Method_1)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Sample_Data)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Method_1)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Method_2)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Pre_Leak_Test)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Method_2)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_K_Factor)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_K_Factor_Calculation)
        Me.Panel_Job_Progress.Controls.Add(Me.Button_Nozzle_Size)
        Me.Panel_Job_Progress.Controls.Add(Me.CheckBox_Nozzle_Size_Selection)
        Me.Panel_Job_Progress.Location = New System.Drawing.Point(-1, 247)
        Me.Panel_Job_Progress.Name = "Panel_Job_Progress"
        Me.Panel_Job_Progress.Size = New System.Drawing.Size(494, 290)
        Me.Panel_Job_Progress.TabIndex = 30
        Me.Panel_Job_Progress.Visible = False
        '
        'Button_Job_Info
        '
        Me.Button_Job_Info.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Button_Job_Info.Location = New System.Drawing.Point(35, 46)
        Me.Button_Job_Info.Name = "Button_Job_Info"
        Me.Button_Job_Info.Size = New System.Drawing.Size(195, 28)
        Me.Button_Job_Info.TabIndex = 716
        Me.Button_Job_Info.Text = "Job Info"
        Me.Button_Job_Info.UseVisualStyleBackColor = True
        '
        'CheckBox_Post_Leak_Test
        '
        Me.CheckBox_Post_Leak_Test.AutoSize = True
        Me.CheckBox_Post_Leak_Test.Location = New System.Drawing.Point(258, 202)
        Me.CheckBox_Post_Leak_Test.Name = "CheckBox_Post_Leak_Test"
        Me.CheckBox_Post_Leak_Test.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Post_Leak_Test.TabIndex = 715
        Me.CheckBox_Post_Leak_Test.UseVisualStyleBackColor = True
        '
        'Button_Export
        '
        Me.Button_Export.AllowDrop = True
        Me.Button_Export.ForeColor = System.Drawing.Color.Black
        Me.Button_Export.Location = New System.Drawing.Point(282, 230)
        Me.Button_Export.Name = "Button_Export"
        Me.Button_Export.Size = New System.Drawing.Size(195, 28)
        Me.Button_Export.TabIndex = 26
        Me.Button_Export.Text = "Export To File"
        Me.Button_Export.UseVisualStyleBackColor = True
        '
        'Label_Now
        '
        Me.Label_Now.BackColor = System.Drawing.Color.Transparent
        Me.Label_Now.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Now.ForeColor = System.Drawing.Color.White
        Me.Label_Now.Location = New System.Drawing.Point(7, 233)
        Me.Label_Now.Name = "Label_Now"
        Me.Label_Now.Size = New System.Drawing.Size(226, 23)
        Me.Label_Now.TabIndex = 715
        Me.Label_Now.Text = "."
        Me.Label_Now.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Pre_Console_Audit
        '
        Me.Button_Pre_Console_Audit.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Button_Pre_Console_Audit.Location = New System.Drawing.Point(35, 82)
        Me.Button_Pre_Console_Audit.Name = "Button_Pre_Console_Audit"
        Me.Button_Pre_Console_Audit.Size = New System.Drawing.Size(195, 28)
        Me.Button_Pre_Console_Audit.TabIndex = 5
        Me.Button_Pre_Console_Audit.Text = "Pre-Console Audit"
        Me.Button_Pre_Console_Audit.UseVisualStyleBackColor = True
        '
        'CheckBox_Job_Info
        '
        Me.CheckBox_Job_Info.AutoSize = True
        Me.CheckBox_Job_Info.Location = New System.Drawing.Point(11, 53)
        Me.CheckBox_Job_Info.Name = "CheckBox_Job_Info"
        Me.CheckBox_Job_Info.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Job_Info.TabIndex = 2
        Me.CheckBox_Job_Info.UseVisualStyleBackColor = True
        '
        'CheckBox_Pre_Console_Audit
        '
        Me.CheckBox_Pre_Console_Audit.AutoSize = True
        Me.CheckBox_Pre_Console_Audit.Location = New System.Drawing.Point(11, 90)
        Me.CheckBox_Pre_Console_Audit.Name = "CheckBox_Pre_Console_Audit"
        Me.CheckBox_Pre_Console_Audit.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Pre_Console_Audit.TabIndex = 4
        Me.CheckBox_Pre_Console_Audit.UseVisualStyleBackColor = True
        '
        'Button_Sample_Data
        '
        Me.Button_Sample_Data.ForeColor = System.Drawing.Color.MediumBlue
        Me.Button_Sample_Data.Location = New System.Drawing.Point(282, 156)
        Me.Button_Sample_Data.Name = "Button_Sample_Data"
        Me.Button_Sample_Data.Size = New System.Drawing.Size(195, 28)
        Me.Button_Sample_Data.TabIndex = 25
        Me.Button_Sample_Data.Text = "Sample Data"
        Me.Button_Sample_Data.UseVisualStyleBackColor = True
        '
        'Button_Other_Pre_Test_Data
        '
        Me.Button_Other_Pre_Test_Data.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Button_Other_Pre_Test_Data.Location = New System.Drawing.Point(35, 119)
        Me.Button_Other_Pre_Test_Data.Name = "Button_Other_Pre_Test_Data"
        Me.Button_Other_Pre_Test_Data.Size = New System.Drawing.Size(195, 28)
        Me.Button_Other_Pre_Test_Data.TabIndex = 13
        Me.Button_Other_Pre_Test_Data.Text = "Other Pre-Test Data"
        Me.Button_Other_Pre_Test_Data.UseVisualStyleBackColor = True
        '
        'CheckBox_Other_Pre_Test_Data
        '
        Me.CheckBox_Other_Pre_Test_Data.AutoSize = True
        Me.CheckBox_Other_Pre_Test_Data.Location = New System.Drawing.Point(11, 127)
        Me.CheckBox_Other_Pre_Test_Data.Name = "CheckBox_Other_Pre_Test_Data"
        Me.CheckBox_Other_Pre_Test_Data.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Other_Pre_Test_Data.TabIndex = 12
        Me.CheckBox_Other_Pre_Test_Data.UseVisualStyleBackColor = True
        '
        'Button_Post_Leak_Test
        '
        Me.Button_Post_Leak_Test.ForeColor = System.Drawing.Color.DarkRed
        Me.Button_Post_Leak_Test.Location = New System.Drawing.Point(282, 193)
        Me.Button_Post_Leak_Test.Name = "Button_Post_Leak_Test"
        Me.Button_Post_Leak_Test.Size = New System.Drawing.Size(195, 28)
        Me.Button_Post_Leak_Test.TabIndex = 7
        Me.Button_Post_Leak_Test.Text = "Post-Leak Test"
        Me.Button_Post_Leak_Test.UseVisualStyleBackColor = True
        '
        'Button_Pre_Leak_Tests
        '
        Me.Button_Pre_Leak_Tests.ForeColor = System.Drawing.Color.DarkRed
        Me.Button_Pre_Leak_Tests.Location = New System.Drawing.Point(282, 119)
        Me.Button_Pre_Leak_Tests.Name = "Button_Pre_Leak_Tests"
        Me.Button_Pre_Leak_Tests.Size = New System.Drawing.Size(195, 28)
        Me.Button_Pre_Leak_Tests.TabIndex = 23
        Me.Button_Pre_Leak_Tests.Text = "Pre-Leak Tests"
        Me.Button_Pre_Leak_Tests.UseVisualStyleBackColor = True
        '
        'CheckBox_Method_1
        '
        Me.CheckBox_Method_1.AutoSize = True
        Me.CheckBox_Method_1.Location = New System.Drawing.Point(11, 164)
        Me.CheckBox_Method_1.Name = "CheckBox_Method_1"
        Me.CheckBox_Method_1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Method_1.TabIndex = 8
        Me.CheckBox_Method_1.UseVisualStyleBackColor = True
        '
        'CheckBox_Sample_Data
        '
        Me.CheckBox_Sample_Data.AutoSize = True
        Me.CheckBox_Sample_Data.Location = New System.Drawing.Point(258, 164)
        Me.CheckBox_Sample_Data.Name = "CheckBox_Sample_Data"
        Me.CheckBox_Sample_Data.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Sample_Data.TabIndex = 22
        Me.CheckBox_Sample_Data.UseVisualStyleBackColor = True
        '
        'Button_Method_1
        '
        Me.Button_Method_1.ForeColor = System.Drawing.Color.Indigo
        Me.Button_Method_1.Location = New System.Drawing.Point(35, 156)
        Me.Button_Method_1.Name = "Button_Method_1"
        Me.Button_Method_1.Size = New System.Drawing.Size(195, 28)
        Me.Button_Method_1.TabIndex = 9
        Me.Button_Method_1.Text = "Method 1"
        Me.Button_Method_1.UseVisualStyleBackColor = True
        '
        'CheckBox_Method_2
        '
        Me.CheckBox_Method_2.AutoSize = True
        Me.CheckBox_Method_2.Location = New System.Drawing.Point(11, 202)
        Me.CheckBox_Method_2.Name = "CheckBox_Method_2"
        Me.CheckBox_Method_2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Method_2.TabIndex = 10
        Me.CheckBox_Method_2.UseVisualStyleBackColor = True
        '
        'CheckBox_Pre_Leak_Test
        '
        Me.CheckBox_Pre_Leak_Test.AutoSize = True
        Me.CheckBox_Pre_Leak_Test.Location = New System.Drawing.Point(258, 127)
        Me.CheckBox_Pre_Leak_Test.Name = "CheckBox_Pre_Leak_Test"
        Me.CheckBox_Pre_Leak_Test.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Pre_Leak_Test.TabIndex = 20
        Me.CheckBox_Pre_Leak_Test.UseVisualStyleBackColor = True
        '
        'Button_Method_2
        '
        Me.Button_Method_2.ForeColor = System.Drawing.Color.Indigo
        Me.Button_Method_2.Location = New System.Drawing.Point(35, 193)
        Me.Button_Method_2.Name = "Button_Method_2"
        Me.Button_Method_2.Size = New System.Drawing.Size(195, 28)
        Me.Button_Method_2.TabIndex = 11
        Me.Button_Method_2.Text = "Method 2"
        Me.Button_Method_2.UseVisualStyleBackColor = True
        '
        'Button_K_Factor
        '
        Me.Button_K_Factor.ForeColor = System.Drawing.Color.Indigo
        Me.Button_K_Factor.Location = New System.Drawing.Point(282, 82)
        Me.Button_K_Factor.Name = "Button_K_Factor"
        Me.Button_K_Factor.Size = New System.Drawing.Size(195, 28)
        Me.Button_K_Factor.TabIndex = 19
        Me.Button_K_Factor.Text = "K-Factor Calculation"
        Me.Button_K_Factor.UseVisualStyleBackColor = True
        '
        'CheckBox_K_Factor_Calculation
        '
        Me.CheckBox_K_Factor_Calculation.AutoSize = True
        Me.CheckBox_K_Factor_Calculation.Location = New System.Drawing.Point(258, 90)
        Me.CheckBox_K_Factor_Calculation.Name = "CheckBox_K_Factor_Calculation"
        Me.CheckBox_K_Factor_Calculation.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_K_Factor_Calculation.TabIndex = 18
        Me.CheckBox_K_Factor_Calculation.UseVisualStyleBackColor = True
        '
        'Button_Nozzle_Size
        '
        Me.Button_Nozzle_Size.ForeColor = System.Drawing.Color.Indigo
        Me.Button_Nozzle_Size.Location = New System.Drawing.Point(282, 46)
        Me.Button_Nozzle_Size.Name = "Button_Nozzle_Size"
        Me.Button_Nozzle_Size.Size = New System.Drawing.Size(195, 28)
        Me.Button_Nozzle_Size.TabIndex = 17
        Me.Button_Nozzle_Size.Text = "Nozzle Size Selection"
        Me.Button_Nozzle_Size.UseVisualStyleBackColor = True
        '
        'CheckBox_Nozzle_Size_Selection
        '
        Me.CheckBox_Nozzle_Size_Selection.AutoSize = True
        Me.CheckBox_Nozzle_Size_Selection.Location = New System.Drawing.Point(258, 53)
        Me.CheckBox_Nozzle_Size_Selection.Name = "CheckBox_Nozzle_Size_Selection"
        Me.CheckBox_Nozzle_Size_Selection.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Nozzle_Size_Selection.TabIndex = 14
        Me.CheckBox_Nozzle_Size_Selection.UseVisualStyleBackColor = True
        '
        'Label_Uploading_Firmware
        '
        Me.Label_Uploading_Firmware.BackColor = System.Drawing.Color.Yellow
        Me.Label_Uploading_Firmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Uploading_Firmware.Location = New System.Drawing.Point(540, 398)
        Me.Label_Uploading_Firmware.Name = "Label_Uploading_Firmware"
        Me.Label_Uploading_Firmware.Size = New System.Drawing.Size(193, 70)
        Me.Label_Uploading_Firmware.TabIndex = 711
        Me.Label_Uploading_Firmware.Text = "Please Wait...  Uploading Firmware"
        Me.Label_Uploading_Firmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Uploading_Firmware.Visible = False
        '
        'TextBox_Upload
        '
        Me.TextBox_Upload.Location = New System.Drawing.Point(539, 468)
        Me.TextBox_Upload.Name = "TextBox_Upload"
        Me.TextBox_Upload.Size = New System.Drawing.Size(195, 26)
        Me.TextBox_Upload.TabIndex = 710
        Me.TextBox_Upload.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Upload.Visible = False
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.Transparent
        Me.Label_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.Snow
        Me.Label_Version.Location = New System.Drawing.Point(775, 221)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(172, 20)
        Me.Label_Version.TabIndex = 709
        Me.Label_Version.Text = "Ver:"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Main_End
        '
        Me.Button_Main_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_End.Location = New System.Drawing.Point(787, 478)
        Me.Button_Main_End.Name = "Button_Main_End"
        Me.Button_Main_End.Size = New System.Drawing.Size(157, 28)
        Me.Button_Main_End.TabIndex = 37
        Me.Button_Main_End.Text = "Exit"
        Me.Button_Main_End.UseVisualStyleBackColor = True
        '
        'Label_ROM_ID
        '
        Me.Label_ROM_ID.BackColor = System.Drawing.Color.Transparent
        Me.Label_ROM_ID.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label_ROM_ID.Location = New System.Drawing.Point(757, 7)
        Me.Label_ROM_ID.Name = "Label_ROM_ID"
        Me.Label_ROM_ID.Size = New System.Drawing.Size(193, 20)
        Me.Label_ROM_ID.TabIndex = 43
        Me.Label_ROM_ID.Text = "-"
        Me.Label_ROM_ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Now_Hidden
        '
        Me.Label_Now_Hidden.BackColor = System.Drawing.Color.Transparent
        Me.Label_Now_Hidden.ForeColor = System.Drawing.Color.Black
        Me.Label_Now_Hidden.Location = New System.Drawing.Point(703, 36)
        Me.Label_Now_Hidden.Name = "Label_Now_Hidden"
        Me.Label_Now_Hidden.Size = New System.Drawing.Size(243, 23)
        Me.Label_Now_Hidden.TabIndex = 42
        Me.Label_Now_Hidden.Text = "."
        Me.Label_Now_Hidden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Now_Hidden.Visible = False
        '
        'Panel_Rt_Buttons
        '
        Me.Panel_Rt_Buttons.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Rt_Buttons.Controls.Add(Me.Button_Connect)
        Me.Panel_Rt_Buttons.Controls.Add(Me.Label_Method)
        Me.Panel_Rt_Buttons.Controls.Add(Me.Button_Same_Test)
        Me.Panel_Rt_Buttons.Controls.Add(Me.Button_Save_Project)
        Me.Panel_Rt_Buttons.Controls.Add(Me.Button_New_Project)
        Me.Panel_Rt_Buttons.Controls.Add(Me.Button_Config_Util)
        Me.Panel_Rt_Buttons.Controls.Add(Me.Button_Load_Project)
        Me.Panel_Rt_Buttons.Location = New System.Drawing.Point(777, 247)
        Me.Panel_Rt_Buttons.Name = "Panel_Rt_Buttons"
        Me.Panel_Rt_Buttons.Size = New System.Drawing.Size(186, 229)
        Me.Panel_Rt_Buttons.TabIndex = 41
        '
        'Button_Connect
        '
        Me.Button_Connect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Connect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Connect.ForeColor = System.Drawing.Color.Green
        Me.Button_Connect.Location = New System.Drawing.Point(10, 9)
        Me.Button_Connect.Name = "Button_Connect"
        Me.Button_Connect.Size = New System.Drawing.Size(157, 28)
        Me.Button_Connect.TabIndex = 36
        Me.Button_Connect.Text = "Connect"
        Me.Button_Connect.UseVisualStyleBackColor = False
        Me.Button_Connect.Visible = False
        '
        'Label_Method
        '
        Me.Label_Method.BackColor = System.Drawing.Color.Transparent
        Me.Label_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Method.ForeColor = System.Drawing.Color.Gray
        Me.Label_Method.Location = New System.Drawing.Point(86, 12)
        Me.Label_Method.Name = "Label_Method"
        Me.Label_Method.Size = New System.Drawing.Size(83, 20)
        Me.Label_Method.TabIndex = 717
        Me.Label_Method.Text = "."
        Me.Label_Method.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Same_Test
        '
        Me.Button_Same_Test.AllowDrop = True
        Me.Button_Same_Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Same_Test.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button_Same_Test.Location = New System.Drawing.Point(10, 157)
        Me.Button_Same_Test.Name = "Button_Same_Test"
        Me.Button_Same_Test.Size = New System.Drawing.Size(157, 28)
        Me.Button_Same_Test.TabIndex = 717
        Me.Button_Same_Test.Text = "Use Current Project"
        Me.Button_Same_Test.UseVisualStyleBackColor = True
        '
        'Button_Save_Project
        '
        Me.Button_Save_Project.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button_Save_Project.Location = New System.Drawing.Point(10, 83)
        Me.Button_Save_Project.Name = "Button_Save_Project"
        Me.Button_Save_Project.Size = New System.Drawing.Size(157, 28)
        Me.Button_Save_Project.TabIndex = 712
        Me.Button_Save_Project.Text = "Save Project"
        Me.Button_Save_Project.UseVisualStyleBackColor = True
        '
        'Button_New_Project
        '
        Me.Button_New_Project.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_New_Project.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button_New_Project.Location = New System.Drawing.Point(10, 120)
        Me.Button_New_Project.Name = "Button_New_Project"
        Me.Button_New_Project.Size = New System.Drawing.Size(157, 28)
        Me.Button_New_Project.TabIndex = 33
        Me.Button_New_Project.Text = "New Project"
        Me.Button_New_Project.UseVisualStyleBackColor = True
        '
        'Button_Config_Util
        '
        Me.Button_Config_Util.Location = New System.Drawing.Point(10, 194)
        Me.Button_Config_Util.Name = "Button_Config_Util"
        Me.Button_Config_Util.Size = New System.Drawing.Size(157, 28)
        Me.Button_Config_Util.TabIndex = 38
        Me.Button_Config_Util.Text = "Config / Utilities"
        Me.Button_Config_Util.UseVisualStyleBackColor = True
        '
        'Button_Load_Project
        '
        Me.Button_Load_Project.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button_Load_Project.Location = New System.Drawing.Point(10, 46)
        Me.Button_Load_Project.Name = "Button_Load_Project"
        Me.Button_Load_Project.Size = New System.Drawing.Size(157, 28)
        Me.Button_Load_Project.TabIndex = 18
        Me.Button_Load_Project.Text = "Load Project"
        Me.Button_Load_Project.UseVisualStyleBackColor = True
        '
        'Panel_Company
        '
        Me.Panel_Company.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Company.BackgroundImage = CType(resources.GetObject("Panel_Company.BackgroundImage"), System.Drawing.Image)
        Me.Panel_Company.Location = New System.Drawing.Point(1, -35)
        Me.Panel_Company.Name = "Panel_Company"
        Me.Panel_Company.Size = New System.Drawing.Size(302, 153)
        Me.Panel_Company.TabIndex = 717
        '
        'Alerts
        '
        Me.Alerts.BackgroundImage = CType(resources.GetObject("Alerts.BackgroundImage"), System.Drawing.Image)
        Me.Alerts.Controls.Add(Me.Label_Alr_Water)
        Me.Alerts.Controls.Add(Me.Label_Alr_Internal)
        Me.Alerts.Controls.Add(Me.Label_Alr_DGM)
        Me.Alerts.Controls.Add(Me.Label_Alr_Sample_Line)
        Me.Alerts.Controls.Add(Me.Label_Alr_Exit)
        Me.Alerts.Controls.Add(Me.Label_Alr_Filter)
        Me.Alerts.Controls.Add(Me.Label_Alr_Oven)
        Me.Alerts.Controls.Add(Me.Label_Alr_Probe)
        Me.Alerts.Controls.Add(Me.Label_Alr_Stack)
        Me.Alerts.Controls.Add(Me.Label_Alr_Del_H)
        Me.Alerts.Controls.Add(Me.Label_Alr_Del_P)
        Me.Alerts.Controls.Add(Me.Label_Alr_Vac)
        Me.Alerts.Controls.Add(Me.Label_Alr_Iso)
        Me.Alerts.Controls.Add(Me.CheckBox_Enable_Audible)
        Me.Alerts.Controls.Add(Me.Button_Clr_Alarm_)
        Me.Alerts.Controls.Add(Me.Label_Tol_Temp)
        Me.Alerts.Controls.Add(Me.Button_Al_Cancel)
        Me.Alerts.Controls.Add(Me.Button_Notification)
        Me.Alerts.Controls.Add(Me.Button_Disable_All)
        Me.Alerts.Controls.Add(Me.Label25)
        Me.Alerts.Controls.Add(Me.Label24)
        Me.Alerts.Controls.Add(Me.Label23)
        Me.Alerts.Controls.Add(Me.Label22)
        Me.Alerts.Controls.Add(Me.Label20)
        Me.Alerts.Controls.Add(Me.Label6)
        Me.Alerts.Controls.Add(Me.Button_Accept)
        Me.Alerts.Controls.Add(Me.Panel_1)
        Me.Alerts.Controls.Add(Me.Panel3)
        Me.Alerts.Controls.Add(Me.Panel_2)
        Me.Alerts.Controls.Add(Me.AlarmInfo)
        Me.Alerts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alerts.Location = New System.Drawing.Point(4, 29)
        Me.Alerts.Name = "Alerts"
        Me.Alerts.Size = New System.Drawing.Size(953, 535)
        Me.Alerts.TabIndex = 3
        Me.Alerts.Text = "Alerts"
        Me.Alerts.UseVisualStyleBackColor = True
        '
        'Label_Alr_Water
        '
        Me.Label_Alr_Water.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Water.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Water.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Water.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Water.Location = New System.Drawing.Point(653, 481)
        Me.Label_Alr_Water.Name = "Label_Alr_Water"
        Me.Label_Alr_Water.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Water.TabIndex = 825
        Me.Label_Alr_Water.Text = "Alarm"
        Me.Label_Alr_Water.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Water.Visible = False
        '
        'Label_Alr_Internal
        '
        Me.Label_Alr_Internal.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Internal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Internal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Internal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Internal.Location = New System.Drawing.Point(653, 453)
        Me.Label_Alr_Internal.Name = "Label_Alr_Internal"
        Me.Label_Alr_Internal.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Internal.TabIndex = 824
        Me.Label_Alr_Internal.Text = "Alarm"
        Me.Label_Alr_Internal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Internal.Visible = False
        '
        'Label_Alr_DGM
        '
        Me.Label_Alr_DGM.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_DGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_DGM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_DGM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_DGM.Location = New System.Drawing.Point(653, 423)
        Me.Label_Alr_DGM.Name = "Label_Alr_DGM"
        Me.Label_Alr_DGM.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_DGM.TabIndex = 823
        Me.Label_Alr_DGM.Text = "Alarm"
        Me.Label_Alr_DGM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_DGM.Visible = False
        '
        'Label_Alr_Sample_Line
        '
        Me.Label_Alr_Sample_Line.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Sample_Line.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Sample_Line.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Sample_Line.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Sample_Line.Location = New System.Drawing.Point(653, 395)
        Me.Label_Alr_Sample_Line.Name = "Label_Alr_Sample_Line"
        Me.Label_Alr_Sample_Line.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Sample_Line.TabIndex = 822
        Me.Label_Alr_Sample_Line.Text = "Alarm"
        Me.Label_Alr_Sample_Line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Sample_Line.Visible = False
        '
        'Label_Alr_Exit
        '
        Me.Label_Alr_Exit.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Exit.Location = New System.Drawing.Point(653, 367)
        Me.Label_Alr_Exit.Name = "Label_Alr_Exit"
        Me.Label_Alr_Exit.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Exit.TabIndex = 821
        Me.Label_Alr_Exit.Text = "Alarm"
        Me.Label_Alr_Exit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Exit.Visible = False
        '
        'Label_Alr_Filter
        '
        Me.Label_Alr_Filter.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Filter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Filter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Filter.Location = New System.Drawing.Point(653, 340)
        Me.Label_Alr_Filter.Name = "Label_Alr_Filter"
        Me.Label_Alr_Filter.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Filter.TabIndex = 820
        Me.Label_Alr_Filter.Text = "Alarm"
        Me.Label_Alr_Filter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Filter.Visible = False
        '
        'Label_Alr_Oven
        '
        Me.Label_Alr_Oven.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Oven.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Oven.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Oven.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Oven.Location = New System.Drawing.Point(653, 312)
        Me.Label_Alr_Oven.Name = "Label_Alr_Oven"
        Me.Label_Alr_Oven.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Oven.TabIndex = 817
        Me.Label_Alr_Oven.Text = "Alarm"
        Me.Label_Alr_Oven.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Oven.Visible = False
        '
        'Label_Alr_Probe
        '
        Me.Label_Alr_Probe.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Probe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Probe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Probe.Location = New System.Drawing.Point(653, 285)
        Me.Label_Alr_Probe.Name = "Label_Alr_Probe"
        Me.Label_Alr_Probe.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Probe.TabIndex = 816
        Me.Label_Alr_Probe.Text = "Alarm"
        Me.Label_Alr_Probe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Probe.Visible = False
        '
        'Label_Alr_Stack
        '
        Me.Label_Alr_Stack.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Stack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Stack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Stack.Location = New System.Drawing.Point(653, 257)
        Me.Label_Alr_Stack.Name = "Label_Alr_Stack"
        Me.Label_Alr_Stack.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Stack.TabIndex = 815
        Me.Label_Alr_Stack.Text = "Alarm"
        Me.Label_Alr_Stack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Stack.Visible = False
        '
        'Label_Alr_Del_H
        '
        Me.Label_Alr_Del_H.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Del_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Del_H.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Del_H.Location = New System.Drawing.Point(653, 203)
        Me.Label_Alr_Del_H.Name = "Label_Alr_Del_H"
        Me.Label_Alr_Del_H.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Del_H.TabIndex = 814
        Me.Label_Alr_Del_H.Text = "Alarm"
        Me.Label_Alr_Del_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Del_H.Visible = False
        '
        'Label_Alr_Del_P
        '
        Me.Label_Alr_Del_P.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Del_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Del_P.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Del_P.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Del_P.Location = New System.Drawing.Point(653, 176)
        Me.Label_Alr_Del_P.Name = "Label_Alr_Del_P"
        Me.Label_Alr_Del_P.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Del_P.TabIndex = 813
        Me.Label_Alr_Del_P.Text = "Alarm"
        Me.Label_Alr_Del_P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Del_P.Visible = False
        '
        'Label_Alr_Vac
        '
        Me.Label_Alr_Vac.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Vac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Vac.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Vac.Location = New System.Drawing.Point(653, 108)
        Me.Label_Alr_Vac.Name = "Label_Alr_Vac"
        Me.Label_Alr_Vac.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Vac.TabIndex = 812
        Me.Label_Alr_Vac.Text = "Alarm"
        Me.Label_Alr_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Vac.Visible = False
        '
        'Label_Alr_Iso
        '
        Me.Label_Alr_Iso.BackColor = System.Drawing.Color.Red
        Me.Label_Alr_Iso.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alr_Iso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Alr_Iso.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Iso.Location = New System.Drawing.Point(653, 81)
        Me.Label_Alr_Iso.Name = "Label_Alr_Iso"
        Me.Label_Alr_Iso.Size = New System.Drawing.Size(51, 23)
        Me.Label_Alr_Iso.TabIndex = 811
        Me.Label_Alr_Iso.Text = "Alarm"
        Me.Label_Alr_Iso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alr_Iso.Visible = False
        '
        'CheckBox_Enable_Audible
        '
        Me.CheckBox_Enable_Audible.AutoSize = True
        Me.CheckBox_Enable_Audible.Location = New System.Drawing.Point(714, 300)
        Me.CheckBox_Enable_Audible.Name = "CheckBox_Enable_Audible"
        Me.CheckBox_Enable_Audible.Size = New System.Drawing.Size(174, 24)
        Me.CheckBox_Enable_Audible.TabIndex = 810
        Me.CheckBox_Enable_Audible.Text = "Enable Sound Alarm"
        Me.CheckBox_Enable_Audible.UseVisualStyleBackColor = True
        '
        'Button_Clr_Alarm_
        '
        Me.Button_Clr_Alarm_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clr_Alarm_.ForeColor = System.Drawing.Color.Sienna
        Me.Button_Clr_Alarm_.Location = New System.Drawing.Point(834, 440)
        Me.Button_Clr_Alarm_.Name = "Button_Clr_Alarm_"
        Me.Button_Clr_Alarm_.Size = New System.Drawing.Size(111, 27)
        Me.Button_Clr_Alarm_.TabIndex = 809
        Me.Button_Clr_Alarm_.Text = "Clear Alarm"
        Me.Button_Clr_Alarm_.UseVisualStyleBackColor = True
        Me.Button_Clr_Alarm_.Visible = False
        '
        'Label_Tol_Temp
        '
        Me.Label_Tol_Temp.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label_Tol_Temp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Tol_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tol_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Label_Tol_Temp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Tol_Temp.Location = New System.Drawing.Point(27, 239)
        Me.Label_Tol_Temp.Name = "Label_Tol_Temp"
        Me.Label_Tol_Temp.Size = New System.Drawing.Size(173, 23)
        Me.Label_Tol_Temp.TabIndex = 682
        Me.Label_Tol_Temp.Text = "Thermocouples  °F"
        Me.Label_Tol_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Al_Cancel
        '
        Me.Button_Al_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Al_Cancel.Location = New System.Drawing.Point(710, 478)
        Me.Button_Al_Cancel.Name = "Button_Al_Cancel"
        Me.Button_Al_Cancel.Size = New System.Drawing.Size(112, 29)
        Me.Button_Al_Cancel.TabIndex = 702
        Me.Button_Al_Cancel.Text = "Cancel Change"
        Me.Button_Al_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Notification
        '
        Me.Button_Notification.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Notification.Location = New System.Drawing.Point(834, 359)
        Me.Button_Notification.Name = "Button_Notification"
        Me.Button_Notification.Size = New System.Drawing.Size(111, 41)
        Me.Button_Notification.TabIndex = 701
        Me.Button_Notification.Text = "External Notification"
        Me.Button_Notification.UseVisualStyleBackColor = True
        Me.Button_Notification.Visible = False
        '
        'Button_Disable_All
        '
        Me.Button_Disable_All.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_Disable_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Disable_All.ForeColor = System.Drawing.Color.Black
        Me.Button_Disable_All.Location = New System.Drawing.Point(849, 238)
        Me.Button_Disable_All.Name = "Button_Disable_All"
        Me.Button_Disable_All.Size = New System.Drawing.Size(96, 26)
        Me.Button_Disable_All.TabIndex = 700
        Me.Button_Disable_All.Text = "Disable All"
        Me.Button_Disable_All.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(703, 263)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(250, 29)
        Me.Label25.TabIndex = 698
        Me.Label25.Text = "What to do once the alarm is tripped."
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(699, 238)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 26)
        Me.Label24.TabIndex = 697
        Me.Label24.Text = "Action"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(702, 118)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(238, 113)
        Me.Label23.TabIndex = 696
        Me.Label23.Text = "If the condition that caused the alarm no longer exists, set the number of second" & _
            "s to auto-clear the alarm.  Set this value to 0 if you do NOT want to auto-clear" & _
            " the alarm. (recommend 10 sec.)"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(702, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 27)
        Me.Label22.TabIndex = 695
        Me.Label22.Text = "Auto Reset"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(700, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(250, 59)
        Me.Label20.TabIndex = 694
        Me.Label20.Text = "Number of seconds to delay before tripping the alarm.  (recommend 10 sec.)"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(700, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 23)
        Me.Label6.TabIndex = 693
        Me.Label6.Text = "Delay"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(834, 477)
        Me.Button_Accept.Name = "Button_Accept"
    End Sub

End Class
