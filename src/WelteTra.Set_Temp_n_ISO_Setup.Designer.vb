Partial Class WelteTra
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelteTra))
        '
        'Button_Del_H_Set
        '
        Me.Button_Del_H_Set.TabStop = False
        Me.Button_Del_H_Set.Text = "Del_H"
        Me.Button_Del_H_Set.UseVisualStyleBackColor = True
        '
        'TextBox_Set_Del_H
        '
        Me.TextBox_Set_Del_H.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Set_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Set_Del_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_Set_Del_H.Location = New System.Drawing.Point(3, 27)
        Me.TextBox_Set_Del_H.Name = "TextBox_Set_Del_H"
        Me.TextBox_Set_Del_H.Size = New System.Drawing.Size(47, 22)
        Me.TextBox_Set_Del_H.TabIndex = 718
        Me.TextBox_Set_Del_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Del_H_Units
        '
        Me.Label_Del_H_Units.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Units.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Del_H_Units.Location = New System.Drawing.Point(110, 28)
        Me.Label_Del_H_Units.Name = "Label_Del_H_Units"
        Me.Label_Del_H_Units.Size = New System.Drawing.Size(78, 21)
        Me.Label_Del_H_Units.TabIndex = 844
        Me.Label_Del_H_Units.Text = "mmH2O"
        Me.Label_Del_H_Units.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Del_H_Cancel
        '
        Me.Button_Del_H_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del_H_Cancel.Location = New System.Drawing.Point(119, 51)
        Me.Button_Del_H_Cancel.Name = "Button_Del_H_Cancel"
        Me.Button_Del_H_Cancel.Size = New System.Drawing.Size(65, 42)
        Me.Button_Del_H_Cancel.TabIndex = 843
        Me.Button_Del_H_Cancel.TabStop = False
        Me.Button_Del_H_Cancel.Text = "Cancel Manual"
        Me.Button_Del_H_Cancel.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label34.Location = New System.Drawing.Point(3, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(176, 15)
        Me.Label34.TabIndex = 842
        Me.Label34.Text = "Manual Flow Rate Options"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Del_H_Done
        '
        Me.Button_Del_H_Done.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del_H_Done.Location = New System.Drawing.Point(119, 94)
        Me.Button_Del_H_Done.Name = "Button_Del_H_Done"
        Me.Button_Del_H_Done.Size = New System.Drawing.Size(65, 25)
        Me.Button_Del_H_Done.TabIndex = 720
        Me.Button_Del_H_Done.TabStop = False
        Me.Button_Del_H_Done.Text = "DONE"
        Me.Button_Del_H_Done.UseVisualStyleBackColor = True
        '
        'Label_User_Selected1
        '
        Me.Label_User_Selected1.BackColor = System.Drawing.Color.Yellow
        Me.Label_User_Selected1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_User_Selected1.ForeColor = System.Drawing.Color.Red
        Me.Label_User_Selected1.Location = New System.Drawing.Point(2, 446)
        Me.Label_User_Selected1.Name = "Label_User_Selected1"
        Me.Label_User_Selected1.Size = New System.Drawing.Size(77, 15)
        Me.Label_User_Selected1.TabIndex = 841
        Me.Label_User_Selected1.Text = ">> USER <<"
        Me.Label_User_Selected1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_User_Selected1.Visible = False
        '
        'Label_User_Selected2
        '
        Me.Label_User_Selected2.BackColor = System.Drawing.Color.Yellow
        Me.Label_User_Selected2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_User_Selected2.ForeColor = System.Drawing.Color.Red
        Me.Label_User_Selected2.Location = New System.Drawing.Point(2, 462)
        Me.Label_User_Selected2.Name = "Label_User_Selected2"
        Me.Label_User_Selected2.Size = New System.Drawing.Size(77, 15)
        Me.Label_User_Selected2.TabIndex = 840
        Me.Label_User_Selected2.Text = "SELECTED"
        Me.Label_User_Selected2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_User_Selected2.Visible = False
        '
        'Label_Probe
        '
        Me.Label_Probe.AutoSize = True
        Me.Label_Probe.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Probe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Probe.Location = New System.Drawing.Point(237, 68)
        Me.Label_Probe.Name = "Label_Probe"
        Me.Label_Probe.Size = New System.Drawing.Size(2, 26)
        Me.Label_Probe.TabIndex = 4
        '
        'Label_Oven
        '
        Me.Label_Oven.AutoSize = True
        Me.Label_Oven.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Oven.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Oven.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Oven.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Oven.Location = New System.Drawing.Point(356, 103)
        Me.Label_Oven.Name = "Label_Oven"
        Me.Label_Oven.Size = New System.Drawing.Size(2, 26)
        Me.Label_Oven.TabIndex = 2
        '
        'Label_Filter
        '
        Me.Label_Filter.AutoSize = True
        Me.Label_Filter.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Filter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Filter.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Filter.Location = New System.Drawing.Point(356, 22)
        Me.Label_Filter.Name = "Label_Filter"
        Me.Label_Filter.Size = New System.Drawing.Size(2, 26)
        Me.Label_Filter.TabIndex = 1
        '
        'Label_Heater_Filter
        '
        Me.Label_Heater_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Filter.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Heater_Filter.Location = New System.Drawing.Point(347, 22)
        Me.Label_Heater_Filter.Name = "Label_Heater_Filter"
        Me.Label_Heater_Filter.Size = New System.Drawing.Size(11, 9)
        Me.Label_Heater_Filter.TabIndex = 838
        Me.Label_Heater_Filter.Text = "*"
        Me.Label_Heater_Filter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label_Heater_Filter.Visible = False
        '
        'Label_Heater_Oven
        '
        Me.Label_Heater_Oven.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Oven.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Heater_Oven.Location = New System.Drawing.Point(347, 105)
        Me.Label_Heater_Oven.Name = "Label_Heater_Oven"
        Me.Label_Heater_Oven.Size = New System.Drawing.Size(11, 9)
        Me.Label_Heater_Oven.TabIndex = 837
        Me.Label_Heater_Oven.Text = "*"
        Me.Label_Heater_Oven.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label_Heater_Oven.Visible = False
        '
        'Button_Change_Set_Temp
        '
        Me.Button_Change_Set_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Change_Set_Temp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Change_Set_Temp.Location = New System.Drawing.Point(298, 133)
        Me.Button_Change_Set_Temp.Name = "Button_Change_Set_Temp"
        Me.Button_Change_Set_Temp.Size = New System.Drawing.Size(115, 25)
        Me.Button_Change_Set_Temp.TabIndex = 834
        Me.Button_Change_Set_Temp.Text = "Change Set Temp."
        Me.Button_Change_Set_Temp.UseVisualStyleBackColor = True
        '
        'Label_DGM_vs_Delta_H
        '
        Me.Label_DGM_vs_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_vs_Delta_H.ForeColor = System.Drawing.Color.White
        Me.Label_DGM_vs_Delta_H.Location = New System.Drawing.Point(646, 489)
        Me.Label_DGM_vs_Delta_H.Name = "Label_DGM_vs_Delta_H"
        Me.Label_DGM_vs_Delta_H.Size = New System.Drawing.Size(66, 20)
        Me.Label_DGM_vs_Delta_H.TabIndex = 831
        Me.Label_DGM_vs_Delta_H.Text = "%"
        Me.Label_DGM_vs_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Change_Temp
        '
        Me.Panel_Change_Temp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_Change_Temp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Change_Temp.Controls.Add(Me.Button_Temp_Done)
        Me.Panel_Change_Temp.Controls.Add(Me.Label_OvenXX)
        Me.Panel_Change_Temp.Controls.Add(Me.Label_FilterXX)
        Me.Panel_Change_Temp.Controls.Add(Me.Label_Trap_Probe_Heater)
        Me.Panel_Change_Temp.Controls.Add(Me.Button_Default_Temp)
        Me.Panel_Change_Temp.Controls.Add(Me.Button_Change_Temp)
        Me.Panel_Change_Temp.Controls.Add(Me.TextBox_Oven_Filter_Target)
        Me.Panel_Change_Temp.Controls.Add(Me.TextBox_Probe_Target)
        Me.Panel_Change_Temp.Controls.Add(Me.Label_Oven_Filter_Current)
        Me.Panel_Change_Temp.Controls.Add(Me.Label_Probe_Current)
        Me.Panel_Change_Temp.Controls.Add(Me.Label37)
        Me.Panel_Change_Temp.Controls.Add(Me.Label38)
        Me.Panel_Change_Temp.Location = New System.Drawing.Point(300, 133)
        Me.Panel_Change_Temp.Name = "Panel_Change_Temp"
        Me.Panel_Change_Temp.Size = New System.Drawing.Size(224, 92)
        Me.Panel_Change_Temp.TabIndex = 835
        Me.Panel_Change_Temp.Visible = False
        '
        'Button_Temp_Done
        '
        Me.Button_Temp_Done.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Temp_Done.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Temp_Done.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Temp_Done.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Temp_Done.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button_Temp_Done.Location = New System.Drawing.Point(141, 4)
        Me.Button_Temp_Done.Name = "Button_Temp_Done"
        Me.Button_Temp_Done.Size = New System.Drawing.Size(75, 26)
        Me.Button_Temp_Done.TabIndex = 683
        Me.Button_Temp_Done.TabStop = False
        Me.Button_Temp_Done.Text = "DONE"
        Me.Button_Temp_Done.UseVisualStyleBackColor = False
        '
        'Label_OvenXX
        '
        Me.Label_OvenXX.AutoSize = True
        Me.Label_OvenXX.BackColor = System.Drawing.Color.Transparent
        Me.Label_OvenXX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OvenXX.Location = New System.Drawing.Point(90, 3)
        Me.Label_OvenXX.Name = "Label_OvenXX"
        Me.Label_OvenXX.Size = New System.Drawing.Size(46, 17)
        Me.Label_OvenXX.TabIndex = 682
        Me.Label_OvenXX.Text = "Oven"
        '
        'Label_FilterXX
        '
        Me.Label_FilterXX.AutoSize = True
        Me.Label_FilterXX.BackColor = System.Drawing.Color.Transparent
        Me.Label_FilterXX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FilterXX.Location = New System.Drawing.Point(91, 18)
        Me.Label_FilterXX.Name = "Label_FilterXX"
        Me.Label_FilterXX.Size = New System.Drawing.Size(39, 17)
        Me.Label_FilterXX.TabIndex = 681
        Me.Label_FilterXX.Text = "Filter"
        '
        'Label_Trap_Probe_Heater
        '
        Me.Label_Trap_Probe_Heater.AutoSize = True
        Me.Label_Trap_Probe_Heater.BackColor = System.Drawing.Color.Transparent
        Me.Label_Trap_Probe_Heater.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_Probe_Heater.Location = New System.Drawing.Point(32, 3)
        Me.Label_Trap_Probe_Heater.Name = "Label_Trap_Probe_Heater"
        Me.Label_Trap_Probe_Heater.Size = New System.Drawing.Size(51, 17)
        Me.Label_Trap_Probe_Heater.TabIndex = 680
        Me.Label_Trap_Probe_Heater.Text = "Probe"
        '
        'Button_Default_Temp
        '
        Me.Button_Default_Temp.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Default_Temp.BackColor = System.Drawing.Color.White
        Me.Button_Default_Temp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Default_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Default_Temp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button_Default_Temp.Location = New System.Drawing.Point(141, 33)
        Me.Button_Default_Temp.Name = "Button_Default_Temp"
        Me.Button_Default_Temp.Size = New System.Drawing.Size(75, 26)
        Me.Button_Default_Temp.TabIndex = 679
        Me.Button_Default_Temp.TabStop = False
        Me.Button_Default_Temp.Text = "Previous"
        Me.Button_Default_Temp.UseVisualStyleBackColor = False
        Me.Button_Default_Temp.Visible = False
        '
        'Button_Change_Temp
        '
        Me.Button_Change_Temp.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Change_Temp.BackColor = System.Drawing.Color.White
        Me.Button_Change_Temp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Change_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Change_Temp.ForeColor = System.Drawing.Color.Firebrick
        Me.Button_Change_Temp.Location = New System.Drawing.Point(141, 59)
        Me.Button_Change_Temp.Name = "Button_Change_Temp"
        Me.Button_Change_Temp.Size = New System.Drawing.Size(75, 26)
        Me.Button_Change_Temp.TabIndex = 678
        Me.Button_Change_Temp.TabStop = False
        Me.Button_Change_Temp.Text = "Change"
        Me.Button_Change_Temp.UseVisualStyleBackColor = False
        '
        'TextBox_Oven_Filter_Target
        '
        Me.TextBox_Oven_Filter_Target.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Oven_Filter_Target.Enabled = False
        Me.TextBox_Oven_Filter_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Filter_Target.ForeColor = System.Drawing.Color.Firebrick
        Me.TextBox_Oven_Filter_Target.Location = New System.Drawing.Point(93, 61)
        Me.TextBox_Oven_Filter_Target.Name = "TextBox_Oven_Filter_Target"
        Me.TextBox_Oven_Filter_Target.Size = New System.Drawing.Size(44, 23)
        Me.TextBox_Oven_Filter_Target.TabIndex = 677
        Me.TextBox_Oven_Filter_Target.Text = "120.5"
        Me.TextBox_Oven_Filter_Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Target
        '
        Me.TextBox_Probe_Target.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Probe_Target.Enabled = False
        Me.TextBox_Probe_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Target.ForeColor = System.Drawing.Color.Firebrick
        Me.TextBox_Probe_Target.Location = New System.Drawing.Point(38, 61)
        Me.TextBox_Probe_Target.Name = "TextBox_Probe_Target"
        Me.TextBox_Probe_Target.Size = New System.Drawing.Size(44, 23)
        Me.TextBox_Probe_Target.TabIndex = 676
        Me.TextBox_Probe_Target.Text = "120.5"
        Me.TextBox_Probe_Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Oven_Filter_Current
        '
        Me.Label_Oven_Filter_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Oven_Filter_Current.ForeColor = System.Drawing.Color.Tomato
        Me.Label_Oven_Filter_Current.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Oven_Filter_Current.Location = New System.Drawing.Point(89, 37)
        Me.Label_Oven_Filter_Current.Name = "Label_Oven_Filter_Current"
        Me.Label_Oven_Filter_Current.Size = New System.Drawing.Size(50, 15)
        Me.Label_Oven_Filter_Current.TabIndex = 675
        Me.Label_Oven_Filter_Current.Text = "120.3"
        Me.Label_Oven_Filter_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_Current
        '
        Me.Label_Probe_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Current.ForeColor = System.Drawing.Color.Tomato
        Me.Label_Probe_Current.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Probe_Current.Location = New System.Drawing.Point(34, 37)
        Me.Label_Probe_Current.Name = "Label_Probe_Current"
        Me.Label_Probe_Current.Size = New System.Drawing.Size(50, 15)
        Me.Label_Probe_Current.TabIndex = 673
        Me.Label_Probe_Current.Text = "120.3"
        Me.Label_Probe_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkRed
        Me.Label37.Location = New System.Drawing.Point(6, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 17)
        Me.Label37.TabIndex = 674
        Me.Label37.Text = "Tar."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Tomato
        Me.Label38.Location = New System.Drawing.Point(6, 37)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 17)
        Me.Label38.TabIndex = 672
        Me.Label38.Text = "Cur."
        '
        'Button_Debug2
        '
        Me.Button_Debug2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug2.Location = New System.Drawing.Point(11, 40)
        Me.Button_Debug2.Name = "Button_Debug2"
        Me.Button_Debug2.Size = New System.Drawing.Size(110, 27)
        Me.Button_Debug2.TabIndex = 829
        Me.Button_Debug2.Text = "Save Values 2 File"
        Me.Button_Debug2.UseVisualStyleBackColor = True
        Me.Button_Debug2.Visible = False
        '
        'Label_Internal_Temp
        '
        Me.Label_Internal_Temp.AutoSize = True
        Me.Label_Internal_Temp.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Internal_Temp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Internal_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_Temp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Internal_Temp.Location = New System.Drawing.Point(474, 227)
        Me.Label_Internal_Temp.Name = "Label_Internal_Temp"
        Me.Label_Internal_Temp.Size = New System.Drawing.Size(19, 26)
        Me.Label_Internal_Temp.TabIndex = 818
        Me.Label_Internal_Temp.Text = "-"
        '
        'Label_Internal_
        '
        Me.Label_Internal_.AutoSize = True
        Me.Label_Internal_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Internal_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Internal_.Location = New System.Drawing.Point(367, 233)
        Me.Label_Internal_.Name = "Label_Internal_"
        Me.Label_Internal_.Size = New System.Drawing.Size(113, 17)
        Me.Label_Internal_.TabIndex = 819
        Me.Label_Internal_.Text = "Internal Temp."
        Me.Label_Internal_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Del_H_Target_
        '
        Me.Label_Del_H_Target_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_Target_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Target_.ForeColor = System.Drawing.Color.Red
        Me.Label_Del_H_Target_.Location = New System.Drawing.Point(-13, 475)
        Me.Label_Del_H_Target_.Name = "Label_Del_H_Target_"
        Me.Label_Del_H_Target_.Size = New System.Drawing.Size(116, 22)
        Me.Label_Del_H_Target_.TabIndex = 678
        Me.Label_Del_H_Target_.Text = "Delta-H Target"
        Me.Label_Del_H_Target_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Target_Error
        '
        Me.Label_Del_H_Target_Error.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_Target_Error.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Target_Error.ForeColor = System.Drawing.Color.Red
        Me.Label_Del_H_Target_Error.Location = New System.Drawing.Point(78, 489)
        Me.Label_Del_H_Target_Error.Name = "Label_Del_H_Target_Error"
        Me.Label_Del_H_Target_Error.Size = New System.Drawing.Size(117, 28)
        Me.Label_Del_H_Target_Error.TabIndex = 827
        Me.Label_Del_H_Target_Error.Text = "Range ERROR"
        Me.Label_Del_H_Target_Error.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Del_H_Target_Error.Visible = False
        '
        'Panel_ISO
        '
        Me.Panel_ISO.Controls.Add(Me.ProgressBar_Fast_ISO)
        Me.Panel_ISO.Controls.Add(Me.Button_Debug_Auto_Flow)
        Me.Panel_ISO.Controls.Add(Me.Label_Flow_Control_Adjust)
        Me.Panel_ISO.Controls.Add(Me.Button_Flow_Control_Adjust)
        Me.Panel_ISO.Controls.Add(Me.Label39)
        Me.Panel_ISO.Controls.Add(Me.Label32)
        Me.Panel_ISO.Controls.Add(Me.Label28)
        Me.Panel_ISO.Controls.Add(Me.Label_Iso_Run)
        Me.Panel_ISO.Controls.Add(Me.Label30)
        Me.Panel_ISO.Controls.Add(Me.Label31)
        Me.Panel_ISO.Controls.Add(Me.Label_Iso_Current)
        Me.Panel_ISO.Controls.Add(Me.Label_Iso_Last)
        Me.Panel_ISO.Controls.Add(Me.PictureBox_Fan1)
        Me.Panel_ISO.Location = New System.Drawing.Point(482, 387)
        Me.Panel_ISO.Name = "Panel_ISO"
        Me.Panel_ISO.Size = New System.Drawing.Size(217, 100)
        Me.Panel_ISO.TabIndex = 825
        '
        'ProgressBar_Fast_ISO
        '
        Me.ProgressBar_Fast_ISO.Location = New System.Drawing.Point(30, 90)
        Me.ProgressBar_Fast_ISO.Name = "ProgressBar_Fast_ISO"
        Me.ProgressBar_Fast_ISO.Size = New System.Drawing.Size(121, 2)
        Me.ProgressBar_Fast_ISO.TabIndex = 845
        Me.ProgressBar_Fast_ISO.Value = 50
        '
        'Button_Debug_Auto_Flow
        '
        Me.Button_Debug_Auto_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug_Auto_Flow.Location = New System.Drawing.Point(164, -3)
        Me.Button_Debug_Auto_Flow.Name = "Button_Debug_Auto_Flow"
        Me.Button_Debug_Auto_Flow.Size = New System.Drawing.Size(50, 23)
        Me.Button_Debug_Auto_Flow.TabIndex = 845
        Me.Button_Debug_Auto_Flow.Text = "Debug"
        Me.Button_Debug_Auto_Flow.UseVisualStyleBackColor = True
        Me.Button_Debug_Auto_Flow.Visible = False
        '
        'Label_Flow_Control_Adjust
        '
        Me.Label_Flow_Control_Adjust.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Flow_Control_Adjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Control_Adjust.ForeColor = System.Drawing.Color.Blue
        Me.Label_Flow_Control_Adjust.Location = New System.Drawing.Point(165, 65)
        Me.Label_Flow_Control_Adjust.Name = "Label_Flow_Control_Adjust"
        Me.Label_Flow_Control_Adjust.Size = New System.Drawing.Size(46, 33)
        Me.Label_Flow_Control_Adjust.TabIndex = 843
        Me.Label_Flow_Control_Adjust.Text = "Auto"
        Me.Label_Flow_Control_Adjust.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Flow_Control_Adjust
        '
        Me.Button_Flow_Control_Adjust.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button_Flow_Control_Adjust.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.Button_Flow_Control_Adjust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Flow_Control_Adjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Flow_Control_Adjust.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button_Flow_Control_Adjust.Location = New System.Drawing.Point(163, 20)
        Me.Button_Flow_Control_Adjust.Name = "Button_Flow_Control_Adjust"
        Me.Button_Flow_Control_Adjust.Size = New System.Drawing.Size(50, 80)
        Me.Button_Flow_Control_Adjust.TabIndex = 832
        Me.Button_Flow_Control_Adjust.Text = "Flow Control Adjust"
        Me.Button_Flow_Control_Adjust.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Flow_Control_Adjust.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Yellow
        Me.Label39.Location = New System.Drawing.Point(109, -3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(61, 20)
        Me.Label39.TabIndex = 845
        Me.Label39.Text = "%(Est.)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Yellow
        Me.Label32.Location = New System.Drawing.Point(13, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 22)
        Me.Label32.TabIndex = 828
        Me.Label32.Text = "Test Avg.:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(29, -1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(141, 20)
        Me.Label28.TabIndex = 821
        Me.Label28.Text = "Isokinetic           "
        '
        'Label_Iso_Run
        '
        Me.Label_Iso_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Iso_Run.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Iso_Run.Location = New System.Drawing.Point(106, 21)
        Me.Label_Iso_Run.Name = "Label_Iso_Run"
        Me.Label_Iso_Run.Size = New System.Drawing.Size(50, 20)
        Me.Label_Iso_Run.TabIndex = 829
        Me.Label_Iso_Run.Text = "."
        Me.Label_Iso_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Yellow
        Me.Label30.Location = New System.Drawing.Point(16, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(92, 20)
        Me.Label30.TabIndex = 823
        Me.Label30.Text = "Last Point:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(4, 68)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(105, 20)
        Me.Label31.TabIndex = 824
        Me.Label31.Text = "Current:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Iso_Current
        '
        Me.Label_Iso_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Iso_Current.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Iso_Current.Location = New System.Drawing.Point(106, 68)
        Me.Label_Iso_Current.Name = "Label_Iso_Current"
        Me.Label_Iso_Current.Size = New System.Drawing.Size(50, 20)
        Me.Label_Iso_Current.TabIndex = 828
        Me.Label_Iso_Current.Text = "."
        Me.Label_Iso_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Iso_Last
        '
        Me.Label_Iso_Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Iso_Last.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Iso_Last.Location = New System.Drawing.Point(106, 46)
        Me.Label_Iso_Last.Name = "Label_Iso_Last"
        Me.Label_Iso_Last.Size = New System.Drawing.Size(50, 20)
        Me.Label_Iso_Last.TabIndex = 827
        Me.Label_Iso_Last.Text = "."
        Me.Label_Iso_Last.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_Fan1
        '
        Me.PictureBox_Fan1.Image = CType(resources.GetObject("PictureBox_Fan1.Image"), System.Drawing.Image)
        Me.PictureBox_Fan1.InitialImage = Nothing
        Me.PictureBox_Fan1.Location = New System.Drawing.Point(69, 12)
        Me.PictureBox_Fan1.Name = "PictureBox_Fan1"
        Me.PictureBox_Fan1.Size = New System.Drawing.Size(83, 87)
        Me.PictureBox_Fan1.TabIndex = 644
        Me.PictureBox_Fan1.TabStop = False
        '
        'Label_Delta_P_
        '
        Me.Label_Delta_P_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_P_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_P_.Location = New System.Drawing.Point(256, 182)
        Me.Label_Delta_P_.Name = "Label_Delta_P_"
        Me.Label_Delta_P_.Size = New System.Drawing.Size(84, 20)
        Me.Label_Delta_P_.TabIndex = 639
        Me.Label_Delta_P_.Text = "Delta-P"
        Me.Label_Delta_P_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta_H_
        '
        Me.Label_Delta_H_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_H_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_H_.Location = New System.Drawing.Point(80, 410)
        Me.Label_Delta_H_.Name = "Label_Delta_H_"
        Me.Label_Delta_H_.Size = New System.Drawing.Size(84, 20)
        Me.Label_Delta_H_.TabIndex = 640
        Me.Label_Delta_H_.Text = "Delta-H"
        Me.Label_Delta_H_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Filter_
        '
        Me.Label_Filter_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Filter_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Filter_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Filter_.Location = New System.Drawing.Point(281, 25)
        Me.Label_Filter_.Name = "Label_Filter_"
        Me.Label_Filter_.Size = New System.Drawing.Size(74, 17)
        Me.Label_Filter_.TabIndex = 633
        Me.Label_Filter_.Text = "Filter"
        Me.Label_Filter_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Max
        '
        Me.Label_Vac_Max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vac_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Max.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_Max.Location = New System.Drawing.Point(578, 317)
        Me.Label_Vac_Max.Name = "Label_Vac_Max"
        Me.Label_Vac_Max.Size = New System.Drawing.Size(51, 26)
        Me.Label_Vac_Max.TabIndex = 807
        Me.Label_Vac_Max.Text = "0"
        Me.Label_Vac_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac
        '
        Me.Label_Vac.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Vac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac.Location = New System.Drawing.Point(577, 284)
        Me.Label_Vac.Name = "Label_Vac"
        Me.Label_Vac.Size = New System.Drawing.Size(51, 26)
        Me.Label_Vac.TabIndex = 606
        Me.Label_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vacuum
        '
        Me.Label_Vacuum.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vacuum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vacuum.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vacuum.Location = New System.Drawing.Point(530, 247)
        Me.Label_Vacuum.Name = "Label_Vacuum"
        Me.Label_Vacuum.Size = New System.Drawing.Size(103, 20)
        Me.Label_Vacuum.TabIndex = 634
        Me.Label_Vacuum.Text = "Vacuum"
        Me.Label_Vacuum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Unit
        '
        Me.Label_Vac_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vac_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_Unit.Location = New System.Drawing.Point(583, 263)
        Me.Label_Vac_Unit.Name = "Label_Vac_Unit"
        Me.Label_Vac_Unit.Size = New System.Drawing.Size(50, 20)
        Me.Label_Vac_Unit.TabIndex = 642
        Me.Label_Vac_Unit.Text = "(Inch)"
        Me.Label_Vac_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Debug_Enabled2
        '
        Me.Panel_Debug_Enabled2.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Debug_Enabled2.Controls.Add(Me.Button_Sim_Del_P)
        Me.Panel_Debug_Enabled2.Controls.Add(Me.Label_Del_P_Sim_Unit)
        Me.Panel_Debug_Enabled2.Controls.Add(Me.Label_Console_Mode2)
        Me.Panel_Debug_Enabled2.Controls.Add(Me.Label_Flow_Tol)
        Me.Panel_Debug_Enabled2.Controls.Add(Me.TextBox_Sim_Del_P_Val)
        Me.Panel_Debug_Enabled2.Controls.Add(Me.Label_Internal)
        Me.Panel_Debug_Enabled2.Controls.Add(Me.Button_Debug)
        Me.Panel_Debug_Enabled2.Location = New System.Drawing.Point(412, 10)
        Me.Panel_Debug_Enabled2.Name = "Panel_Debug_Enabled2"
        Me.Panel_Debug_Enabled2.Size = New System.Drawing.Size(192, 209)
        Me.Panel_Debug_Enabled2.TabIndex = 818
        '
        'Button_Sim_Del_P
        '
        Me.Button_Sim_Del_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Sim_Del_P.Location = New System.Drawing.Point(78, 62)
        Me.Button_Sim_Del_P.Name = "Button_Sim_Del_P"
        Me.Button_Sim_Del_P.Size = New System.Drawing.Size(99, 25)
        Me.Button_Sim_Del_P.TabIndex = 716
        Me.Button_Sim_Del_P.TabStop = False
        Me.Button_Sim_Del_P.Text = "Delta_P Sim."
        Me.Button_Sim_Del_P.UseVisualStyleBackColor = True
        '
        'Label_Del_P_Sim_Unit
        '
        Me.Label_Del_P_Sim_Unit.BackColor = System.Drawing.Color.White
        Me.Label_Del_P_Sim_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Sim_Unit.Location = New System.Drawing.Point(43, 64)
        Me.Label_Del_P_Sim_Unit.Name = "Label_Del_P_Sim_Unit"
        Me.Label_Del_P_Sim_Unit.Size = New System.Drawing.Size(38, 20)
        Me.Label_Del_P_Sim_Unit.TabIndex = 818
        Me.Label_Del_P_Sim_Unit.Text = "mm"
        Me.Label_Del_P_Sim_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Console_Mode2
        '
        Me.Label_Console_Mode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Console_Mode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Mode2.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Console_Mode2.Location = New System.Drawing.Point(7, 90)
        Me.Label_Console_Mode2.Name = "Label_Console_Mode2"
        Me.Label_Console_Mode2.Size = New System.Drawing.Size(168, 20)
        Me.Label_Console_Mode2.TabIndex = 718
        Me.Label_Console_Mode2.Text = "MODE_DONT_KNOW"
        Me.Label_Console_Mode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Tol
        '
        Me.Label_Flow_Tol.AutoSize = True
        Me.Label_Flow_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Flow_Tol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Flow_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Tol.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Flow_Tol.Location = New System.Drawing.Point(91, 125)
        Me.Label_Flow_Tol.Name = "Label_Flow_Tol"
        Me.Label_Flow_Tol.Size = New System.Drawing.Size(2, 26)
        Me.Label_Flow_Tol.TabIndex = 817
        Me.Label_Flow_Tol.Visible = False
        '
        'TextBox_Sim_Del_P_Val
        '
        Me.TextBox_Sim_Del_P_Val.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Sim_Del_P_Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Sim_Del_P_Val.Location = New System.Drawing.Point(7, 63)
        Me.TextBox_Sim_Del_P_Val.Name = "TextBox_Sim_Del_P_Val"
        Me.TextBox_Sim_Del_P_Val.Size = New System.Drawing.Size(36, 22)
        Me.TextBox_Sim_Del_P_Val.TabIndex = 717
        Me.TextBox_Sim_Del_P_Val.Text = ".5"
        '
        'Label_Internal
        '
        Me.Label_Internal.AutoSize = True
        Me.Label_Internal.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Internal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Internal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Internal.Location = New System.Drawing.Point(16, 127)
        Me.Label_Internal.Name = "Label_Internal"
        Me.Label_Internal.Size = New System.Drawing.Size(2, 26)
        Me.Label_Internal.TabIndex = 816
        Me.Label_Internal.Visible = False
        '
        'Button_Debug
        '
        Me.Button_Debug.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug.Location = New System.Drawing.Point(78, 33)
        Me.Button_Debug.Name = "Button_Debug"
        Me.Button_Debug.Size = New System.Drawing.Size(99, 25)
        Me.Button_Debug.TabIndex = 627
        Me.Button_Debug.TabStop = False
        Me.Button_Debug.Text = "Debug"
        Me.Button_Debug.UseVisualStyleBackColor = True
        '
        'Label_Max
        '
        Me.Label_Max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Max.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Max.Location = New System.Drawing.Point(485, 319)
        Me.Label_Max.Name = "Label_Max"
        Me.Label_Max.Size = New System.Drawing.Size(97, 22)
        Me.Label_Max.TabIndex = 815
        Me.Label_Max.Text = "Max. Vac.:"
        Me.Label_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Main_
        '
        Me.Label_Main_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Main_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main_.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label_Main_.Location = New System.Drawing.Point(409, 267)
        Me.Label_Main_.Name = "Label_Main_"
        Me.Label_Main_.Size = New System.Drawing.Size(67, 20)
        Me.Label_Main_.TabIndex = 814
        Me.Label_Main_.Text = "Main"
        Me.Label_Main_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Main_Valve
        '
        Me.Label_Main_Valve.BackColor = System.Drawing.Color.White
        Me.Label_Main_Valve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Main_Valve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main_Valve.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label_Main_Valve.Location = New System.Drawing.Point(421, 333)
        Me.Label_Main_Valve.Name = "Label_Main_Valve"
        Me.Label_Main_Valve.Size = New System.Drawing.Size(45, 16)
        Me.Label_Main_Valve.TabIndex = 813
        Me.Label_Main_Valve.Text = "100.0"
        Me.Label_Main_Valve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(112, 254)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 20)
        Me.Label2.TabIndex = 812
        Me.Label2.Text = "Spare"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_TC_Spare
        '
        Me.Label_TC_Spare.AutoSize = True
        Me.Label_TC_Spare.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_TC_Spare.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_TC_Spare.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Spare.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_TC_Spare.Location = New System.Drawing.Point(115, 273)
        Me.Label_TC_Spare.Name = "Label_TC_Spare"
        Me.Label_TC_Spare.Size = New System.Drawing.Size(2, 26)
        Me.Label_TC_Spare.TabIndex = 811
        '
        'Label_DT
        '
        Me.Label_DT.BackColor = System.Drawing.Color.Transparent
        Me.Label_DT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_DT.Location = New System.Drawing.Point(7, 7)
        Me.Label_DT.Name = "Label_DT"
        Me.Label_DT.Size = New System.Drawing.Size(274, 26)
        Me.Label_DT.TabIndex = 665
        Me.Label_DT.Text = "06/06/2010    12:23:34 PM"
        Me.Label_DT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Main_buttons
        '
        Me.Panel_Main_buttons.Controls.Add(Me.Button_Main_UU)
        Me.Panel_Main_buttons.Controls.Add(Me.Button_Main_U)
        Me.Panel_Main_buttons.Controls.Add(Me.Button_Main_STOP)
        Me.Panel_Main_buttons.Controls.Add(Me.Button_Main_D)
        Me.Panel_Main_buttons.Controls.Add(Me.Button_Main_DD)
        Me.Panel_Main_buttons.Location = New System.Drawing.Point(450, 348)
        Me.Panel_Main_buttons.Name = "Panel_Main_buttons"
        Me.Panel_Main_buttons.Size = New System.Drawing.Size(29, 154)
        Me.Panel_Main_buttons.TabIndex = 701
        '
        'Button_Main_UU
        '
        Me.Button_Main_UU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_UU.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_UU.Image = CType(resources.GetObject("Button_Main_UU.Image"), System.Drawing.Image)
        Me.Button_Main_UU.Location = New System.Drawing.Point(0, 0)
        Me.Button_Main_UU.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_UU.Name = "Button_Main_UU"
        Me.Button_Main_UU.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_UU.TabIndex = 612
        Me.Button_Main_UU.UseVisualStyleBackColor = True
        '
        'Button_Main_U
        '
        Me.Button_Main_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_U.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_U.Image = CType(resources.GetObject("Button_Main_U.Image"), System.Drawing.Image)
        Me.Button_Main_U.Location = New System.Drawing.Point(0, 29)
        Me.Button_Main_U.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_U.Name = "Button_Main_U"
        Me.Button_Main_U.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_U.TabIndex = 647
        Me.Button_Main_U.UseVisualStyleBackColor = True
        '
        'Button_Main_STOP
        '
        Me.Button_Main_STOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_STOP.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_STOP.Image = CType(resources.GetObject("Button_Main_STOP.Image"), System.Drawing.Image)
        Me.Button_Main_STOP.Location = New System.Drawing.Point(0, 59)
        Me.Button_Main_STOP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_STOP.Name = "Button_Main_STOP"
        Me.Button_Main_STOP.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_STOP.TabIndex = 648
        Me.Button_Main_STOP.UseVisualStyleBackColor = True
        '
        'Button_Main_D
        '
        Me.Button_Main_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_D.ForeColor = System.Drawing.Color.Transparent
        Me.Button_Main_D.Image = CType(resources.GetObject("Button_Main_D.Image"), System.Drawing.Image)
        Me.Button_Main_D.Location = New System.Drawing.Point(0, 87)
        Me.Button_Main_D.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_D.Name = "Button_Main_D"
        Me.Button_Main_D.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_D.TabIndex = 649
        Me.Button_Main_D.UseVisualStyleBackColor = True
        '
        'Button_Main_DD
        '
        Me.Button_Main_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_DD.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_DD.Image = CType(resources.GetObject("Button_Main_DD.Image"), System.Drawing.Image)
        Me.Button_Main_DD.Location = New System.Drawing.Point(0, 116)
        Me.Button_Main_DD.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_DD.Name = "Button_Main_DD"
        Me.Button_Main_DD.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_DD.TabIndex = 650
        Me.Button_Main_DD.UseVisualStyleBackColor = True
        '
        'TrackBar_Main
        '
        Me.TrackBar_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.TrackBar_Main.Location = New System.Drawing.Point(421, 348)
    End Sub

End Class
