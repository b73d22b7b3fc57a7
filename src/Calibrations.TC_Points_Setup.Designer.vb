Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_Calib_pt_9
        '
        Me.TextBox_Calib_pt_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_9.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_9.Location = New System.Drawing.Point(18, 272)
        Me.TextBox_Calib_pt_9.Name = "TextBox_Calib_pt_9"
        Me.TextBox_Calib_pt_9.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_9.TabIndex = 1397
        Me.TextBox_Calib_pt_9.Text = "600"
        Me.TextBox_Calib_pt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_8
        '
        Me.TextBox_Calib_pt_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_8.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_8.Location = New System.Drawing.Point(18, 249)
        Me.TextBox_Calib_pt_8.Name = "TextBox_Calib_pt_8"
        Me.TextBox_Calib_pt_8.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_8.TabIndex = 1396
        Me.TextBox_Calib_pt_8.Text = "400"
        Me.TextBox_Calib_pt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_7
        '
        Me.TextBox_Calib_pt_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_7.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_7.Location = New System.Drawing.Point(18, 225)
        Me.TextBox_Calib_pt_7.Name = "TextBox_Calib_pt_7"
        Me.TextBox_Calib_pt_7.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_7.TabIndex = 1395
        Me.TextBox_Calib_pt_7.Text = "200"
        Me.TextBox_Calib_pt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_6
        '
        Me.TextBox_Calib_pt_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_6.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_6.Location = New System.Drawing.Point(18, 201)
        Me.TextBox_Calib_pt_6.Name = "TextBox_Calib_pt_6"
        Me.TextBox_Calib_pt_6.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_6.TabIndex = 1394
        Me.TextBox_Calib_pt_6.Text = "100"
        Me.TextBox_Calib_pt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_5
        '
        Me.TextBox_Calib_pt_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_5.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_5.Location = New System.Drawing.Point(18, 177)
        Me.TextBox_Calib_pt_5.Name = "TextBox_Calib_pt_5"
        Me.TextBox_Calib_pt_5.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_5.TabIndex = 1393
        Me.TextBox_Calib_pt_5.Text = "70"
        Me.TextBox_Calib_pt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_4
        '
        Me.TextBox_Calib_pt_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_4.Location = New System.Drawing.Point(18, 153)
        Me.TextBox_Calib_pt_4.Name = "TextBox_Calib_pt_4"
        Me.TextBox_Calib_pt_4.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_4.TabIndex = 1392
        Me.TextBox_Calib_pt_4.Text = "40"
        Me.TextBox_Calib_pt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_3
        '
        Me.TextBox_Calib_pt_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_3.Location = New System.Drawing.Point(18, 129)
        Me.TextBox_Calib_pt_3.Name = "TextBox_Calib_pt_3"
        Me.TextBox_Calib_pt_3.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_3.TabIndex = 1391
        Me.TextBox_Calib_pt_3.Text = "20"
        Me.TextBox_Calib_pt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_2
        '
        Me.TextBox_Calib_pt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_2.Location = New System.Drawing.Point(18, 105)
        Me.TextBox_Calib_pt_2.Name = "TextBox_Calib_pt_2"
        Me.TextBox_Calib_pt_2.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_2.TabIndex = 1390
        Me.TextBox_Calib_pt_2.Text = "0"
        Me.TextBox_Calib_pt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_1
        '
        Me.TextBox_Calib_pt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_1.Location = New System.Drawing.Point(18, 81)
        Me.TextBox_Calib_pt_1.Name = "TextBox_Calib_pt_1"
        Me.TextBox_Calib_pt_1.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_1.TabIndex = 1389
        Me.TextBox_Calib_pt_1.Text = "-40"
        Me.TextBox_Calib_pt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Gold
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(447, 20)
        Me.GroupBox5.TabIndex = 1378
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Thermocouples"
        '
        'Label_Main
        '
        Me.Label_Main.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Label_Main.Location = New System.Drawing.Point(69, 15)
        Me.Label_Main.Name = "Label_Main"
        Me.Label_Main.Size = New System.Drawing.Size(45, 24)
        Me.Label_Main.TabIndex = 1383
        Me.Label_Main.Text = "100.1"
        Me.Label_Main.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_By_Pass
        '
        Me.Label_By_Pass.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_By_Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_By_Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By_Pass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label_By_Pass.Location = New System.Drawing.Point(10, 15)
        Me.Label_By_Pass.Name = "Label_By_Pass"
        Me.Label_By_Pass.Size = New System.Drawing.Size(45, 24)
        Me.Label_By_Pass.TabIndex = 1382
        Me.Label_By_Pass.Text = "99.9%"
        Me.Label_By_Pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Protect
        '
        Me.TextBox_Protect.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Protect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Protect.ForeColor = System.Drawing.Color.Gray
        Me.TextBox_Protect.Location = New System.Drawing.Point(843, 37)
        Me.TextBox_Protect.Name = "TextBox_Protect"
        Me.TextBox_Protect.Size = New System.Drawing.Size(102, 21)
        Me.TextBox_Protect.TabIndex = 1386
        '
        'TrackBar_Main
        '
        Me.TrackBar_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.TrackBar_Main.Location = New System.Drawing.Point(69, 39)
        Me.TrackBar_Main.Maximum = 999
        Me.TrackBar_Main.Name = "TrackBar_Main"
        Me.TrackBar_Main.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Main.Size = New System.Drawing.Size(45, 211)
        Me.TrackBar_Main.TabIndex = 1379
        Me.TrackBar_Main.TickFrequency = 50
        '
        'TextBox_TC7
        '
        Me.TextBox_TC7.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC7.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC7.Location = New System.Drawing.Point(361, 59)
        Me.TextBox_TC7.Name = "TextBox_TC7"
        Me.TextBox_TC7.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC7.TabIndex = 1375
        Me.TextBox_TC7.Text = "1234"
        Me.TextBox_TC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC6
        '
        Me.TextBox_TC6.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC6.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC6.Location = New System.Drawing.Point(313, 59)
        Me.TextBox_TC6.Name = "TextBox_TC6"
        Me.TextBox_TC6.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC6.TabIndex = 1374
        Me.TextBox_TC6.Text = "1234"
        Me.TextBox_TC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC5
        '
        Me.TextBox_TC5.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC5.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC5.Location = New System.Drawing.Point(265, 59)
        Me.TextBox_TC5.Name = "TextBox_TC5"
        Me.TextBox_TC5.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC5.TabIndex = 1373
        Me.TextBox_TC5.Text = "1234"
        Me.TextBox_TC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC4
        '
        Me.TextBox_TC4.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC4.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC4.Location = New System.Drawing.Point(217, 59)
        Me.TextBox_TC4.Name = "TextBox_TC4"
        Me.TextBox_TC4.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC4.TabIndex = 1372
        Me.TextBox_TC4.Text = "1234"
        Me.TextBox_TC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC3
        '
        Me.TextBox_TC3.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC3.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC3.Location = New System.Drawing.Point(169, 59)
        Me.TextBox_TC3.Name = "TextBox_TC3"
        Me.TextBox_TC3.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC3.TabIndex = 1371
        Me.TextBox_TC3.Text = "1234"
        Me.TextBox_TC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC2
        '
        Me.TextBox_TC2.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC2.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC2.Location = New System.Drawing.Point(121, 59)
        Me.TextBox_TC2.Name = "TextBox_TC2"
        Me.TextBox_TC2.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC2.TabIndex = 1369
        Me.TextBox_TC2.Text = "1234"
        Me.TextBox_TC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC1
        '
        Me.TextBox_TC1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC1.Location = New System.Drawing.Point(73, 59)
        Me.TextBox_TC1.Name = "TextBox_TC1"
        Me.TextBox_TC1.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC1.TabIndex = 1368
        Me.TextBox_TC1.Text = "1234"
        Me.TextBox_TC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(849, -1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 39)
        Me.Label10.TabIndex = 1387
        Me.Label10.Text = " *Protected    Password:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(706, 254)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 16)
        Me.Label7.TabIndex = 1381
        Me.Label7.Text = "ByPass"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Khaki
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.Purple
        Me.Button67.Location = New System.Drawing.Point(359, 78)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(43, 24)
        Me.Button67.TabIndex = 1366
        Me.Button67.Text = "0"
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Khaki
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.Purple
        Me.Button68.Location = New System.Drawing.Point(359, 102)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(43, 24)
        Me.Button68.TabIndex = 1364
        Me.Button68.Text = "0"
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Khaki
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.Purple
        Me.Button69.Location = New System.Drawing.Point(359, 126)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(43, 24)
        Me.Button69.TabIndex = 1362
        Me.Button69.Text = "0"
        Me.Button69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Khaki
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ForeColor = System.Drawing.Color.Purple
        Me.Button70.Location = New System.Drawing.Point(359, 150)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(43, 24)
        Me.Button70.TabIndex = 1361
        Me.Button70.Text = "0"
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Khaki
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.Purple
        Me.Button71.Location = New System.Drawing.Point(359, 174)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(43, 24)
        Me.Button71.TabIndex = 1360
        Me.Button71.Text = "0"
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Khaki
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.Purple
        Me.Button72.Location = New System.Drawing.Point(359, 198)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(43, 24)
        Me.Button72.TabIndex = 1359
        Me.Button72.Text = "0"
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Khaki
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.Purple
        Me.Button73.Location = New System.Drawing.Point(359, 222)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(43, 24)
        Me.Button73.TabIndex = 1358
        Me.Button73.Text = "0"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Khaki
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.Purple
        Me.Button74.Location = New System.Drawing.Point(359, 246)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(43, 24)
        Me.Button74.TabIndex = 1357
        Me.Button74.Text = "0"
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Khaki
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.Purple
        Me.Button75.Location = New System.Drawing.Point(359, 270)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(43, 24)
        Me.Button75.TabIndex = 1356
        Me.Button75.Text = "0"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Khaki
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.Purple
        Me.Button76.Location = New System.Drawing.Point(359, 294)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(43, 24)
        Me.Button76.TabIndex = 1355
        Me.Button76.Text = "0"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Gold
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button65.Location = New System.Drawing.Point(311, 294)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(43, 24)
        Me.Button65.TabIndex = 1344
        Me.Button65.Text = "0"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Gold
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button66.Location = New System.Drawing.Point(311, 318)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(43, 24)
        Me.Button66.TabIndex = 1343
        Me.Button66.Text = "0"
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Khaki
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button45.Location = New System.Drawing.Point(263, 78)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(43, 24)
        Me.Button45.TabIndex = 1342
        Me.Button45.Text = "0"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Khaki
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button46.Location = New System.Drawing.Point(263, 102)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(43, 24)
        Me.Button46.TabIndex = 1341
        Me.Button46.Text = "0"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Khaki
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button47.Location = New System.Drawing.Point(263, 126)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(43, 24)
        Me.Button47.TabIndex = 1340
        Me.Button47.Text = "0"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Khaki
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button48.Location = New System.Drawing.Point(263, 150)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(43, 24)
        Me.Button48.TabIndex = 1339
        Me.Button48.Text = "0"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Khaki
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button49.Location = New System.Drawing.Point(263, 174)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(43, 24)
        Me.Button49.TabIndex = 1338
        Me.Button49.Text = "0"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Khaki
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button50.Location = New System.Drawing.Point(263, 198)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(43, 24)
        Me.Button50.TabIndex = 1337
        Me.Button50.Text = "0"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Khaki
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button51.Location = New System.Drawing.Point(263, 222)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(43, 24)
        Me.Button51.TabIndex = 1336
        Me.Button51.Text = "0"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Khaki
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button52.Location = New System.Drawing.Point(263, 246)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(43, 24)
        Me.Button52.TabIndex = 1335
        Me.Button52.Text = "0"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Khaki
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button53.Location = New System.Drawing.Point(263, 270)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(43, 24)
        Me.Button53.TabIndex = 1334
        Me.Button53.Text = "0"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Khaki
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button54.Location = New System.Drawing.Point(263, 294)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(43, 24)
        Me.Button54.TabIndex = 1333
        Me.Button54.Text = "0"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Khaki
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button55.Location = New System.Drawing.Point(263, 318)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(43, 24)
        Me.Button55.TabIndex = 1332
        Me.Button55.Text = "0"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Gold
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button34.Location = New System.Drawing.Point(215, 78)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(43, 24)
        Me.Button34.TabIndex = 1331
        Me.Button34.Text = "0"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Gold
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button35.Location = New System.Drawing.Point(215, 102)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(43, 24)
        Me.Button35.TabIndex = 1330
        Me.Button35.Text = "0"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Gold
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button36.Location = New System.Drawing.Point(215, 126)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(43, 24)
        Me.Button36.TabIndex = 1329
        Me.Button36.Text = "0"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Gold
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button37.Location = New System.Drawing.Point(215, 150)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(43, 24)
        Me.Button37.TabIndex = 1328
        Me.Button37.Text = "0"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Gold
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button38.Location = New System.Drawing.Point(215, 174)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(43, 24)
        Me.Button38.TabIndex = 1327
        Me.Button38.Text = "0"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Gold
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button39.Location = New System.Drawing.Point(215, 198)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(43, 24)
        Me.Button39.TabIndex = 1326
        Me.Button39.Text = "0"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Gold
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button40.Location = New System.Drawing.Point(215, 222)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(43, 24)
        Me.Button40.TabIndex = 1325
        Me.Button40.Text = "0"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Gold
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button41.Location = New System.Drawing.Point(215, 246)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(43, 24)
        Me.Button41.TabIndex = 1324
        Me.Button41.Text = "0"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Gold
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button42.Location = New System.Drawing.Point(215, 270)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(43, 24)
        Me.Button42.TabIndex = 1323
        Me.Button42.Text = "0"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Gold
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button43.Location = New System.Drawing.Point(215, 294)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(43, 24)
        Me.Button43.TabIndex = 1322
        Me.Button43.Text = "0"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Gold
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button44.Location = New System.Drawing.Point(215, 318)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(43, 24)
        Me.Button44.TabIndex = 1321
        Me.Button44.Text = "0"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Khaki
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button23.Location = New System.Drawing.Point(167, 78)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(43, 24)
        Me.Button23.TabIndex = 1320
        Me.Button23.Text = "0"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Khaki
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button24.Location = New System.Drawing.Point(167, 102)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(43, 24)
        Me.Button24.TabIndex = 1319
        Me.Button24.Text = "0"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Khaki
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button25.Location = New System.Drawing.Point(167, 126)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(43, 24)
        Me.Button25.TabIndex = 1318
        Me.Button25.Text = "0"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Khaki
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button26.Location = New System.Drawing.Point(167, 150)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(43, 24)
        Me.Button26.TabIndex = 1317
        Me.Button26.Text = "0"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Khaki
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button27.Location = New System.Drawing.Point(167, 174)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(43, 24)
        Me.Button27.TabIndex = 1316
        Me.Button27.Text = "0"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Khaki
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button28.Location = New System.Drawing.Point(167, 198)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(43, 24)
        Me.Button28.TabIndex = 1315
        Me.Button28.Text = "0"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Khaki
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button29.Location = New System.Drawing.Point(167, 222)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(43, 24)
        Me.Button29.TabIndex = 1314
        Me.Button29.Text = "0"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Khaki
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button30.Location = New System.Drawing.Point(167, 246)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(43, 24)
        Me.Button30.TabIndex = 1313
        Me.Button30.Text = "0"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Khaki
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button31.Location = New System.Drawing.Point(167, 270)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(43, 24)
        Me.Button31.TabIndex = 1312
        Me.Button31.Text = "0"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Khaki
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button32.Location = New System.Drawing.Point(167, 294)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(43, 24)
        Me.Button32.TabIndex = 1311
        Me.Button32.Text = "0"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Khaki
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button33.Location = New System.Drawing.Point(167, 318)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(43, 24)
        Me.Button33.TabIndex = 1310
        Me.Button33.Text = "0"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gold
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button12.Location = New System.Drawing.Point(119, 78)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(43, 24)
        Me.Button12.TabIndex = 1309
        Me.Button12.Text = "0"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gold
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button13.Location = New System.Drawing.Point(119, 102)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(43, 24)
        Me.Button13.TabIndex = 1308
        Me.Button13.Text = "0"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Gold
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button14.Location = New System.Drawing.Point(119, 126)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(43, 24)
        Me.Button14.TabIndex = 1307
        Me.Button14.Text = "0"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Gold
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button15.Location = New System.Drawing.Point(119, 150)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(43, 24)
        Me.Button15.TabIndex = 1306
        Me.Button15.Text = "0"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Gold
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button16.Location = New System.Drawing.Point(119, 174)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(43, 24)
        Me.Button16.TabIndex = 1305
        Me.Button16.Text = "0"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Gold
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button17.Location = New System.Drawing.Point(119, 198)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(43, 24)
        Me.Button17.TabIndex = 1304
        Me.Button17.Text = "0"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Gold
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button18.Location = New System.Drawing.Point(119, 222)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(43, 24)
        Me.Button18.TabIndex = 1303
        Me.Button18.Text = "0"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Gold
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button19.Location = New System.Drawing.Point(119, 246)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(43, 24)
        Me.Button19.TabIndex = 1302
        Me.Button19.Text = "0"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Gold
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button20.Location = New System.Drawing.Point(119, 270)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(43, 24)
        Me.Button20.TabIndex = 1301
        Me.Button20.Text = "0"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Gold
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button21.Location = New System.Drawing.Point(119, 294)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(43, 24)
        Me.Button21.TabIndex = 1300
        Me.Button21.Text = "0"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Gold
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button22.Location = New System.Drawing.Point(119, 318)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(43, 24)
        Me.Button22.TabIndex = 1299
        Me.Button22.Text = "0"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Khaki
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button11.Location = New System.Drawing.Point(71, 318)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(43, 24)
        Me.Button11.TabIndex = 1298
        Me.Button11.Text = "0"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Khaki
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.DarkGreen

    End Sub

End Class
