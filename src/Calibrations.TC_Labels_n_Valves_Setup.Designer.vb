Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Button10.Location = New System.Drawing.Point(71, 294)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(43, 24)
        Me.Button10.TabIndex = 1297
        Me.Button10.Text = "0"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Khaki
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button9.Location = New System.Drawing.Point(71, 270)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(43, 24)
        Me.Button9.TabIndex = 1296
        Me.Button9.Text = "0"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Khaki
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button8.Location = New System.Drawing.Point(71, 246)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(43, 24)
        Me.Button8.TabIndex = 1295
        Me.Button8.Text = "0"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Khaki
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button7.Location = New System.Drawing.Point(71, 222)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(43, 24)
        Me.Button7.TabIndex = 1294
        Me.Button7.Text = "0"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Khaki
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button6.Location = New System.Drawing.Point(71, 198)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(43, 24)
        Me.Button6.TabIndex = 1293
        Me.Button6.Text = "0"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Khaki
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button5.Location = New System.Drawing.Point(71, 174)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 24)
        Me.Button5.TabIndex = 1292
        Me.Button5.Text = "0"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Khaki
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button4.Location = New System.Drawing.Point(71, 150)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 24)
        Me.Button4.TabIndex = 1291
        Me.Button4.Text = "0"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Khaki
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button3.Location = New System.Drawing.Point(71, 126)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 24)
        Me.Button3.TabIndex = 1290
        Me.Button3.Text = "0"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Khaki
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button2.Location = New System.Drawing.Point(71, 102)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 24)
        Me.Button2.TabIndex = 1289
        Me.Button2.Text = "0"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Khaki
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button1.Location = New System.Drawing.Point(71, 78)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 24)
        Me.Button1.TabIndex = 1288
        Me.Button1.Text = "0"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label_TC_6
        '
        Me.Label_TC_6.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_6.ForeColor = System.Drawing.Color.White
        Me.Label_TC_6.Location = New System.Drawing.Point(310, 33)
        Me.Label_TC_6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_6.Name = "Label_TC_6"
        Me.Label_TC_6.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_6.TabIndex = 1287
        Me.Label_TC_6.Text = "Exit"
        Me.Label_TC_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TC_7
        '
        Me.Label_TC_7.BackColor = System.Drawing.Color.Indigo
        Me.Label_TC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_7.ForeColor = System.Drawing.Color.White
        Me.Label_TC_7.Location = New System.Drawing.Point(358, 33)
        Me.Label_TC_7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_7.Name = "Label_TC_7"
        Me.Label_TC_7.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_7.TabIndex = 1286
        Me.Label_TC_7.Text = "DGM "
        Me.Label_TC_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TC_1
        '
        Me.Label_TC_1.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1.ForeColor = System.Drawing.Color.White
        Me.Label_TC_1.Location = New System.Drawing.Point(70, 33)
        Me.Label_TC_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_1.Name = "Label_TC_1"
        Me.Label_TC_1.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_1.TabIndex = 1285
        Me.Label_TC_1.Text = "Aux"
        Me.Label_TC_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TC_4
        '
        Me.Label_TC_4.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_4.ForeColor = System.Drawing.Color.White
        Me.Label_TC_4.Location = New System.Drawing.Point(214, 33)
        Me.Label_TC_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_4.Name = "Label_TC_4"
        Me.Label_TC_4.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_4.TabIndex = 1284
        Me.Label_TC_4.Text = "Oven"
        Me.Label_TC_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TC_3
        '
        Me.Label_TC_3.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_3.ForeColor = System.Drawing.Color.White
        Me.Label_TC_3.Location = New System.Drawing.Point(166, 33)
        Me.Label_TC_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_3.Name = "Label_TC_3"
        Me.Label_TC_3.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_3.TabIndex = 1283
        Me.Label_TC_3.Text = "Probe"
        Me.Label_TC_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TC_2
        '
        Me.Label_TC_2.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2.ForeColor = System.Drawing.Color.White
        Me.Label_TC_2.Location = New System.Drawing.Point(118, 33)
        Me.Label_TC_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_2.Name = "Label_TC_2"
        Me.Label_TC_2.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_2.TabIndex = 1282
        Me.Label_TC_2.Text = "Stack"
        Me.Label_TC_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Calib_pt_11
        '
        Me.Label_Calib_pt_11.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_11.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_11.Location = New System.Drawing.Point(51, 324)
        Me.Label_Calib_pt_11.Name = "Label_Calib_pt_11"
        Me.Label_Calib_pt_11.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_11.TabIndex = 1281
        Me.Label_Calib_pt_11.Text = "°C"
        Me.Label_Calib_pt_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_10
        '
        Me.Label_Calib_pt_10.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_10.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_10.Location = New System.Drawing.Point(51, 300)
        Me.Label_Calib_pt_10.Name = "Label_Calib_pt_10"
        Me.Label_Calib_pt_10.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_10.TabIndex = 1280
        Me.Label_Calib_pt_10.Text = "°C"
        Me.Label_Calib_pt_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_9
        '
        Me.Label_Calib_pt_9.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_9.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_9.Location = New System.Drawing.Point(51, 276)
        Me.Label_Calib_pt_9.Name = "Label_Calib_pt_9"
        Me.Label_Calib_pt_9.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_9.TabIndex = 1279
        Me.Label_Calib_pt_9.Text = "°C"
        Me.Label_Calib_pt_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_8
        '
        Me.Label_Calib_pt_8.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_8.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_8.Location = New System.Drawing.Point(51, 252)
        Me.Label_Calib_pt_8.Name = "Label_Calib_pt_8"
        Me.Label_Calib_pt_8.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_8.TabIndex = 1278
        Me.Label_Calib_pt_8.Text = "°C"
        Me.Label_Calib_pt_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_7
        '
        Me.Label_Calib_pt_7.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_7.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_7.Location = New System.Drawing.Point(51, 228)
        Me.Label_Calib_pt_7.Name = "Label_Calib_pt_7"
        Me.Label_Calib_pt_7.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_7.TabIndex = 1277
        Me.Label_Calib_pt_7.Text = "°C"
        Me.Label_Calib_pt_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_6
        '
        Me.Label_Calib_pt_6.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_6.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_6.Location = New System.Drawing.Point(51, 204)
        Me.Label_Calib_pt_6.Name = "Label_Calib_pt_6"
        Me.Label_Calib_pt_6.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_6.TabIndex = 1276
        Me.Label_Calib_pt_6.Text = "°C"
        Me.Label_Calib_pt_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_5
        '
        Me.Label_Calib_pt_5.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_5.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_5.Location = New System.Drawing.Point(51, 180)
        Me.Label_Calib_pt_5.Name = "Label_Calib_pt_5"
        Me.Label_Calib_pt_5.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_5.TabIndex = 1275
        Me.Label_Calib_pt_5.Text = "°C"
        Me.Label_Calib_pt_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_4
        '
        Me.Label_Calib_pt_4.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_4.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_4.Location = New System.Drawing.Point(51, 156)
        Me.Label_Calib_pt_4.Name = "Label_Calib_pt_4"
        Me.Label_Calib_pt_4.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_4.TabIndex = 1274
        Me.Label_Calib_pt_4.Text = "°C"
        Me.Label_Calib_pt_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_3
        '
        Me.Label_Calib_pt_3.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_3.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_3.Location = New System.Drawing.Point(51, 132)
        Me.Label_Calib_pt_3.Name = "Label_Calib_pt_3"
        Me.Label_Calib_pt_3.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_3.TabIndex = 1273
        Me.Label_Calib_pt_3.Text = "°C"
        Me.Label_Calib_pt_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_2
        '
        Me.Label_Calib_pt_2.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_2.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_2.Location = New System.Drawing.Point(51, 108)
        Me.Label_Calib_pt_2.Name = "Label_Calib_pt_2"
        Me.Label_Calib_pt_2.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_2.TabIndex = 1272
        Me.Label_Calib_pt_2.Text = "°C"
        Me.Label_Calib_pt_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_1
        '
        Me.Label_Calib_pt_1.BackColor = System.Drawing.Color.Cornsilk
        Me.Label_Calib_pt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_pt_1.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Calib_pt_1.Location = New System.Drawing.Point(51, 84)
        Me.Label_Calib_pt_1.Name = "Label_Calib_pt_1"
        Me.Label_Calib_pt_1.Size = New System.Drawing.Size(21, 16)
        Me.Label_Calib_pt_1.TabIndex = 1271
        Me.Label_Calib_pt_1.Text = "°C"
        Me.Label_Calib_pt_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Cornsilk
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(17, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 16)
        Me.Label22.TabIndex = 1370
        Me.Label22.Text = "Current"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Gold
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button64.Location = New System.Drawing.Point(311, 270)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(43, 24)
        Me.Button64.TabIndex = 1345
        Me.Button64.Text = "0"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Gold
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button63.Location = New System.Drawing.Point(311, 246)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(43, 24)
        Me.Button63.TabIndex = 1346
        Me.Button63.Text = "0"
        Me.Button63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Cornsilk
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(16, 342)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(390, 36)
        Me.Label21.TabIndex = 1376
        Me.Label21.Text = "Click on button to set  Value to the current reading for that Temperature for eac" & _
            "h thermocoupler"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Gold
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button62.Location = New System.Drawing.Point(311, 222)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(43, 24)
        Me.Button62.TabIndex = 1347
        Me.Button62.Text = "0"
        Me.Button62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Gold
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button61.Location = New System.Drawing.Point(311, 198)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(43, 24)
        Me.Button61.TabIndex = 1348
        Me.Button61.Text = "0"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Gold
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button60.Location = New System.Drawing.Point(311, 174)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(43, 24)
        Me.Button60.TabIndex = 1349
        Me.Button60.Text = "0"
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Gold
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button59.Location = New System.Drawing.Point(311, 150)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(43, 24)
        Me.Button59.TabIndex = 1350
        Me.Button59.Text = "0"
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Gold
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button58.Location = New System.Drawing.Point(311, 126)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(43, 24)
        Me.Button58.TabIndex = 1351
        Me.Button58.Text = "0"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Gold
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button57.Location = New System.Drawing.Point(311, 102)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(43, 24)
        Me.Button57.TabIndex = 1352
        Me.Button57.Text = "0"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Gold
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button56.Location = New System.Drawing.Point(311, 78)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(43, 24)
        Me.Button56.TabIndex = 1353
        Me.Button56.Text = "0"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Khaki
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.Purple
        Me.Button77.Location = New System.Drawing.Point(359, 318)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(43, 24)
        Me.Button77.TabIndex = 1354
        Me.Button77.Text = "0"
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.ForeColor = System.Drawing.Color.Indigo
        Me.Button100.Location = New System.Drawing.Point(361, 85)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(40, 24)
        Me.Button100.TabIndex = 1367
        Me.Button100.Text = "0"
        Me.Button100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.Indigo
        Me.Button101.Location = New System.Drawing.Point(361, 109)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 24)
        Me.Button101.TabIndex = 1365
        Me.Button101.Text = "0"
        Me.Button101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.Indigo
        Me.Button102.Location = New System.Drawing.Point(361, 133)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 24)
        Me.Button102.TabIndex = 1363
        Me.Button102.Text = "0"
        Me.Button102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button102.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(11, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(448, 368)
        Me.PictureBox5.TabIndex = 1377
        Me.PictureBox5.TabStop = False
        '
        'TrackBar_Bypass
        '
        Me.TrackBar_Bypass.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.TrackBar_Bypass.Location = New System.Drawing.Point(10, 39)
        Me.TrackBar_Bypass.Maximum = 999
        Me.TrackBar_Bypass.Name = "TrackBar_Bypass"
        Me.TrackBar_Bypass.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Bypass.Size = New System.Drawing.Size(45, 211)
        Me.TrackBar_Bypass.TabIndex = 1380
        Me.TrackBar_Bypass.TickFrequency = 50
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(688, 150)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(86, 23)
        Me.Label57.TabIndex = 1492
        Me.Label57.Text = "Pump"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'Panel_Valves_Controls
        '
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Main_DD)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Main_D)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Main_STOP)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Main_U)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Main_UU)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Bypass_DD)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Bypass_D)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Bypass_STOP)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Bypass_U)
        Me.Panel_Valves_Controls.Controls.Add(Me.Button_Bypass_UU)
        Me.Panel_Valves_Controls.Controls.Add(Me.Label_Main)
        Me.Panel_Valves_Controls.Controls.Add(Me.Label_By_Pass)
        Me.Panel_Valves_Controls.Controls.Add(Me.TrackBar_Main)
        Me.Panel_Valves_Controls.Controls.Add(Me.TrackBar_Bypass)
        Me.Panel_Valves_Controls.Location = New System.Drawing.Point(706, 257)
        Me.Panel_Valves_Controls.Name = "Panel_Valves_Controls"
        Me.Panel_Valves_Controls.Size = New System.Drawing.Size(125, 275)
        Me.Panel_Valves_Controls.TabIndex = 1509
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(726, 520)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 1511
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Label_Main_
        '
        Me.Label_Main_.AutoSize = True
        Me.Label_Main_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Main_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main_.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label_Main_.Location = New System.Drawing.Point(780, 252)
        Me.Label_Main_.Name = "Label_Main_"
        Me.Label_Main_.Size = New System.Drawing.Size(42, 17)
        Me.Label_Main_.TabIndex = 1513
        Me.Label_Main_.Text = "Main"
        Me.Label_Main_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Bypass_
        '
        Me.Label_Bypass_.AutoSize = True
        Me.Label_Bypass_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bypass_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bypass_.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Bypass_.Location = New System.Drawing.Point(703, 252)
        Me.Label_Bypass_.Name = "Label_Bypass_"
        Me.Label_Bypass_.Size = New System.Drawing.Size(66, 17)
        Me.Label_Bypass_.TabIndex = 1512
        Me.Label_Bypass_.Text = "By-pass"
        Me.Label_Bypass_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_AutoValvesCal
        '
        Me.Button_AutoValvesCal.BackColor = System.Drawing.SystemColors.Control
        Me.Button_AutoValvesCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_AutoValvesCal.ForeColor = System.Drawing.Color.Green
        Me.Button_AutoValvesCal.Location = New System.Drawing.Point(843, 257)
        Me.Button_AutoValvesCal.Name = "Button_AutoValvesCal"
        Me.Button_AutoValvesCal.Size = New System.Drawing.Size(110, 45)
        Me.Button_AutoValvesCal.TabIndex = 1514
        Me.Button_AutoValvesCal.Text = "Auto Vales Calibrations"
        Me.Button_AutoValvesCal.UseVisualStyleBackColor = False
        Me.Button_AutoValvesCal.Visible = False
        '
        'Label_Del_H_in
        '
        Me.Label_Del_H_in.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Del_H_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_in.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_in.Location = New System.Drawing.Point(471, 369)
        Me.Label_Del_H_in.Name = "Label_Del_H_in"
        Me.Label_Del_H_in.Size = New System.Drawing.Size(50, 16)
        Me.Label_Del_H_in.TabIndex = 1515
        Me.Label_Del_H_in.Text = "0.00"
        Me.Label_Del_H_in.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel_Valves
        '
        Me.Panel_Valves.BackColor = System.Drawing.Color.Azure
        Me.Panel_Valves.Controls.Add(Me.Button_Record)
        Me.Panel_Valves.Location = New System.Drawing.Point(765, 120)
        Me.Panel_Valves.Name = "Panel_Valves"
        Me.Panel_Valves.Size = New System.Drawing.Size(187, 110)
        Me.Panel_Valves.TabIndex = 1516
        Me.Panel_Valves.Visible = False
        '
        'Button_Record
        '
        Me.Button_Record.Location = New System.Drawing.Point(13, 6)
        Me.Button_Record.Name = "Button_Record"
        Me.Button_Record.Size = New System.Drawing.Size(75, 23)
        Me.Button_Record.TabIndex = 0
        Me.Button_Record.Text = "Record"
        Me.Button_Record.UseVisualStyleBackColor = True
        '
        'Calibrations
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(962, 548)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Valves)
        Me.Controls.Add(Me.Label_Del_H_in)
        Me.Controls.Add(Me.Button_AutoValvesCal)
        Me.Controls.Add(Me.Label_Main_)
        Me.Controls.Add(Me.Label_Bypass_)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Controls.Add(Me.Panel_Valves_Controls)
        Me.Controls.Add(Me.TextBox_DeltaH_Zero_cmH2O)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.CheckBox_Dis_From_Orifice)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Print_Screen)
        Me.Controls.Add(Me.Panel_Enable)
        Me.Controls.Add(Me.Button_2nd)
        Me.Controls.Add(Me.TextBox_TC8)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Label_TC_8)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Panel_Pump_Cntl)
        Me.Controls.Add(Me.Label_Uploading_Firmware)
        Me.Controls.Add(Me.TextBox_Upload)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox_DeltaP_Zero_ADC)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox_DeltaP_Zero_cmH2O)
        Me.Controls.Add(Me.Button_Delta_P_Zero)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button_Del_P_Zero)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_TC_5)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox_Vac_Hi_mmHg)
        Me.Controls.Add(Me.TextBox_Vac_Hi_ADC)
        Me.Controls.Add(Me.TextBox_Vac_Zero_ADC)
        Me.Controls.Add(Me.TextBox_Vac_A)
        Me.Controls.Add(Me.TextBox_Vac_Zero_mmHg)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button_Vac_HI)
        Me.Controls.Add(Me.Button_Vac_LO)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.PictureBox_Vac)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox_DeltaH_Hi_cmH2O)
        Me.Controls.Add(Me.TextBox_DeltaH_Hi_ADC)
        Me.Controls.Add(Me.TextBox_DeltaH_Zero_ADC)
        Me.Controls.Add(Me.TextBox_Delta_H)
        Me.Controls.Add(Me.Button_Delta_H_HI)
        Me.Controls.Add(Me.Button_Delta_H_LO)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.PictureBox_Delta_H)
        Me.Controls.Add(Me.TextBox_User_Assigned_Console_Name)
        Me.Controls.Add(Me.TextBox_Baro_mmHg)
        Me.Controls.Add(Me.TextBox_Baro_ADC)
        Me.Controls.Add(Me.TextBox_Baro)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Button_Baro)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox_DeltaP_Hi_cmH2O)
        Me.Controls.Add(Me.TextBox_DeltaP_Hi_ADC)
        Me.Controls.Add(Me.TextBox_DeltaP_Lo_ADC)
        Me.Controls.Add(Me.TextBox_Delta_P)
        Me.Controls.Add(Me.TextBox_DeltaP_Lo_cmH2O)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button_Delta_P_HI)
        Me.Controls.Add(Me.Button_Delta_P_LO)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.PictureBox_Delta_P)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_Calib_pt_11)
        Me.Controls.Add(Me.TextBox_Calib_pt_10)
        Me.Controls.Add(Me.TextBox_Calib_pt_9)
        Me.Controls.Add(Me.TextBox_Calib_pt_8)
        Me.Controls.Add(Me.TextBox_Calib_pt_7)
        Me.Controls.Add(Me.TextBox_Calib_pt_6)
        Me.Controls.Add(Me.TextBox_Calib_pt_5)
        Me.Controls.Add(Me.TextBox_Calib_pt_4)
        Me.Controls.Add(Me.TextBox_Calib_pt_3)
        Me.Controls.Add(Me.TextBox_Calib_pt_2)
        Me.Controls.Add(Me.TextBox_Calib_pt_1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.TextBox_Protect)
        Me.Controls.Add(Me.TextBox_TC7)
        Me.Controls.Add(Me.TextBox_TC6)
        Me.Controls.Add(Me.TextBox_TC5)
        Me.Controls.Add(Me.TextBox_TC4)
        Me.Controls.Add(Me.TextBox_TC3)
        Me.Controls.Add(Me.TextBox_TC2)
        Me.Controls.Add(Me.TextBox_TC1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label_TC_6)
        Me.Controls.Add(Me.Label_TC_7)
        Me.Controls.Add(Me.Label_TC_1)
        Me.Controls.Add(Me.Label_TC_4)
        Me.Controls.Add(Me.Label_TC_3)
        Me.Controls.Add(Me.Label_TC_2)
        Me.Controls.Add(Me.Label_Calib_pt_11)
        Me.Controls.Add(Me.Label_Calib_pt_10)
        Me.Controls.Add(Me.Label_Calib_pt_9)
        Me.Controls.Add(Me.Label_Calib_pt_8)
        Me.Controls.Add(Me.Label_Calib_pt_7)
        Me.Controls.Add(Me.Label_Calib_pt_6)
        Me.Controls.Add(Me.Label_Calib_pt_5)
        Me.Controls.Add(Me.Label_Calib_pt_4)
        Me.Controls.Add(Me.Label_Calib_pt_3)
        Me.Controls.Add(Me.Label_Calib_pt_2)
        Me.Controls.Add(Me.Label_Calib_pt_1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label57)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(978, 587)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(978, 578)
        Me.Name = "Calibrations"
        Me.Text = "XC5000-Calibrations"
        Me.Panel_Enable.ResumeLayout(False)
        Me.Panel_Pump_Cntl.ResumeLayout(False)
        Me.Panel_Pump_Cntl.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox_Vac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Delta_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Delta_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Bypass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Valves_Controls.ResumeLayout(False)
        Me.Panel_Valves_Controls.PerformLayout()
        Me.Panel_Valves.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
