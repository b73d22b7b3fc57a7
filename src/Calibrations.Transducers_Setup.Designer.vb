Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(508, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 23)
        Me.Label2.TabIndex = 1482
        Me.Label2.Text = "Zero"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Main_DD
        '
        Me.Button_Main_DD.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_DD.BackgroundImage = My.Resources.Resources.CBLeft51
        Me.Button_Main_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_DD.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_DD.Location = New System.Drawing.Point(99, 229)
        Me.Button_Main_DD.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_DD.Name = "Button_Main_DD"
        Me.Button_Main_DD.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_DD.TabIndex = 1477
        Me.Button_Main_DD.UseVisualStyleBackColor = False
        '
        'Button_Main_D
        '
        Me.Button_Main_D.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_D.BackgroundImage = My.Resources.Resources.CBLeft4
        Me.Button_Main_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_D.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_D.Location = New System.Drawing.Point(99, 201)
        Me.Button_Main_D.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_D.Name = "Button_Main_D"
        Me.Button_Main_D.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_D.TabIndex = 1476
        Me.Button_Main_D.UseVisualStyleBackColor = False
        '
        'Button_Main_STOP
        '
        Me.Button_Main_STOP.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_STOP.BackgroundImage = My.Resources.Resources.CBLeft3
        Me.Button_Main_STOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_STOP.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_STOP.Location = New System.Drawing.Point(99, 171)
        Me.Button_Main_STOP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_STOP.Name = "Button_Main_STOP"
        Me.Button_Main_STOP.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_STOP.TabIndex = 1475
        Me.Button_Main_STOP.UseVisualStyleBackColor = False
        '
        'Button_Main_U
        '
        Me.Button_Main_U.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_U.BackgroundImage = My.Resources.Resources.CBLeft2
        Me.Button_Main_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_U.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_U.Location = New System.Drawing.Point(99, 141)
        Me.Button_Main_U.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_U.Name = "Button_Main_U"
        Me.Button_Main_U.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_U.TabIndex = 1474
        Me.Button_Main_U.UseVisualStyleBackColor = False
        '
        'Button_Main_UU
        '
        Me.Button_Main_UU.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_UU.BackgroundImage = My.Resources.Resources.CBLeft1
        Me.Button_Main_UU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_UU.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_UU.Location = New System.Drawing.Point(99, 112)
        Me.Button_Main_UU.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_UU.Name = "Button_Main_UU"
        Me.Button_Main_UU.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_UU.TabIndex = 1473
        Me.Button_Main_UU.UseVisualStyleBackColor = False
        '
        'Button_Bypass_DD
        '
        Me.Button_Bypass_DD.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_DD.BackgroundImage = My.Resources.Resources.CBRight5
        Me.Button_Bypass_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_DD.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_DD.Location = New System.Drawing.Point(40, 229)
        Me.Button_Bypass_DD.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_DD.Name = "Button_Bypass_DD"
        Me.Button_Bypass_DD.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_DD.TabIndex = 1472
        Me.Button_Bypass_DD.UseVisualStyleBackColor = False
        '
        'Button_Bypass_D
        '
        Me.Button_Bypass_D.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_D.BackgroundImage = My.Resources.Resources.CBRight4
        Me.Button_Bypass_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_D.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_D.Location = New System.Drawing.Point(40, 201)
        Me.Button_Bypass_D.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_D.Name = "Button_Bypass_D"
        Me.Button_Bypass_D.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_D.TabIndex = 1471
        Me.Button_Bypass_D.UseVisualStyleBackColor = False
        '
        'Button_Bypass_STOP
        '
        Me.Button_Bypass_STOP.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_STOP.BackgroundImage = My.Resources.Resources.CBRight3
        Me.Button_Bypass_STOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_STOP.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_STOP.Location = New System.Drawing.Point(40, 171)
        Me.Button_Bypass_STOP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_STOP.Name = "Button_Bypass_STOP"
        Me.Button_Bypass_STOP.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_STOP.TabIndex = 1470
        Me.Button_Bypass_STOP.UseVisualStyleBackColor = False
        '
        'Button_Bypass_U
        '
        Me.Button_Bypass_U.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_U.BackgroundImage = My.Resources.Resources.CBRight2
        Me.Button_Bypass_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_U.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_U.Location = New System.Drawing.Point(40, 141)
        Me.Button_Bypass_U.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_U.Name = "Button_Bypass_U"
        Me.Button_Bypass_U.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_U.TabIndex = 1469
        Me.Button_Bypass_U.UseVisualStyleBackColor = False
        '
        'Button_Bypass_UU
        '
        Me.Button_Bypass_UU.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_UU.BackgroundImage = My.Resources.Resources.CBRight12
        Me.Button_Bypass_UU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_UU.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_UU.Location = New System.Drawing.Point(40, 112)
        Me.Button_Bypass_UU.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_UU.Name = "Button_Bypass_UU"
        Me.Button_Bypass_UU.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_UU.TabIndex = 1468
        Me.Button_Bypass_UU.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(702, 230)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 23)
        Me.Label1.TabIndex = 1467
        Me.Label1.Text = "Valves Control"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TC_5
        '
        Me.Label_TC_5.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_5.ForeColor = System.Drawing.Color.White
        Me.Label_TC_5.Location = New System.Drawing.Point(262, 33)
        Me.Label_TC_5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_5.Name = "Label_TC_5"
        Me.Label_TC_5.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_5.TabIndex = 1466
        Me.Label_TC_5.Text = "Filter"
        Me.Label_TC_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label35.Location = New System.Drawing.Point(647, 451)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 23)
        Me.Label35.TabIndex = 1459
        Me.Label35.Text = "mmHg"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Olive
        Me.Label37.Location = New System.Drawing.Point(597, 488)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 16)
        Me.Label37.TabIndex = 1465
        Me.Label37.Text = "(xx.x)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_Vac_Hi_mmHg
        '
        Me.TextBox_Vac_Hi_mmHg.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Vac_Hi_mmHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Hi_mmHg.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Vac_Hi_mmHg.Location = New System.Drawing.Point(606, 439)
        Me.TextBox_Vac_Hi_mmHg.Name = "TextBox_Vac_Hi_mmHg"
        Me.TextBox_Vac_Hi_mmHg.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_Hi_mmHg.TabIndex = 1458
        Me.TextBox_Vac_Hi_mmHg.Text = "800"
        '
        'TextBox_Vac_Hi_ADC
        '
        Me.TextBox_Vac_Hi_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Hi_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Vac_Hi_ADC.Location = New System.Drawing.Point(558, 439)
        Me.TextBox_Vac_Hi_ADC.Name = "TextBox_Vac_Hi_ADC"
        Me.TextBox_Vac_Hi_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_Hi_ADC.TabIndex = 1457
        Me.TextBox_Vac_Hi_ADC.Text = "4095"
        '
        'TextBox_Vac_Zero_ADC
        '
        Me.TextBox_Vac_Zero_ADC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vac_Zero_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Zero_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Vac_Zero_ADC.Location = New System.Drawing.Point(557, 465)
        Me.TextBox_Vac_Zero_ADC.Name = "TextBox_Vac_Zero_ADC"
        Me.TextBox_Vac_Zero_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_Zero_ADC.TabIndex = 1455
        Me.TextBox_Vac_Zero_ADC.Text = "4095"
        '
        'TextBox_Vac_A
        '
        Me.TextBox_Vac_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TextBox_Vac_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Vac_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_A.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Vac_A.Location = New System.Drawing.Point(464, 452)
        Me.TextBox_Vac_A.Name = "TextBox_Vac_A"
        Me.TextBox_Vac_A.ReadOnly = True
        Me.TextBox_Vac_A.Size = New System.Drawing.Size(50, 16)
        Me.TextBox_Vac_A.TabIndex = 1452
        Me.TextBox_Vac_A.Text = "1234"
        Me.TextBox_Vac_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Vac_Zero_mmHg
        '
        Me.TextBox_Vac_Zero_mmHg.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Vac_Zero_mmHg.Enabled = False
        Me.TextBox_Vac_Zero_mmHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Zero_mmHg.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Vac_Zero_mmHg.Location = New System.Drawing.Point(605, 465)
        Me.TextBox_Vac_Zero_mmHg.Name = "TextBox_Vac_Zero_mmHg"
        Me.TextBox_Vac_Zero_mmHg.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_Zero_mmHg.TabIndex = 1456
        Me.TextBox_Vac_Zero_mmHg.Text = "0"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(463, 392)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(238, 21)
        Me.GroupBox7.TabIndex = 1449
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Vacuum"
        '
        'Button_Vac_HI
        '
        Me.Button_Vac_HI.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Vac_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Vac_HI.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Vac_HI.Location = New System.Drawing.Point(542, 439)
        Me.Button_Vac_HI.Name = "Button_Vac_HI"
        Me.Button_Vac_HI.Size = New System.Drawing.Size(16, 24)
        Me.Button_Vac_HI.TabIndex = 1464
        Me.Button_Vac_HI.Text = ">"
        Me.Button_Vac_HI.UseVisualStyleBackColor = False
        '
        'Button_Vac_LO
        '
        Me.Button_Vac_LO.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Vac_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Vac_LO.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Vac_LO.Location = New System.Drawing.Point(541, 465)
        Me.Button_Vac_LO.Name = "Button_Vac_LO"
        Me.Button_Vac_LO.Size = New System.Drawing.Size(16, 24)
        Me.Button_Vac_LO.TabIndex = 1463
        Me.Button_Vac_LO.Text = ">"
        Me.Button_Vac_LO.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(464, 436)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 16)
        Me.Label38.TabIndex = 1453
        Me.Label38.Text = "Value"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(464, 420)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 16)
        Me.Label39.TabIndex = 1454
        Me.Label39.Text = "Current"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.DarkGreen
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(606, 420)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(80, 16)
        Me.Label52.TabIndex = 1450
        Me.Label52.Text = "(0-900 mm)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.DarkGreen
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(526, 420)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 1451
        Me.Label53.Text = "ADC Value"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(518, 439)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 23)
        Me.Label54.TabIndex = 1461
        Me.Label54.Text = "Hi"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(503, 465)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 23)
        Me.Label55.TabIndex = 1460
        Me.Label55.Text = "Zero"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_Vac
        '
        Me.PictureBox_Vac.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PictureBox_Vac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Vac.Location = New System.Drawing.Point(463, 412)
        Me.PictureBox_Vac.Name = "PictureBox_Vac"
        Me.PictureBox_Vac.Size = New System.Drawing.Size(238, 95)
        Me.PictureBox_Vac.TabIndex = 1462
        Me.PictureBox_Vac.TabStop = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label23.Location = New System.Drawing.Point(650, 331)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 23)
        Me.Label23.TabIndex = 1442
        Me.Label23.Text = "mmH20"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Olive
        Me.Label25.Location = New System.Drawing.Point(599, 364)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 16)
        Me.Label25.TabIndex = 1448
        Me.Label25.Text = "(x.xx)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_DeltaH_Hi_cmH2O
        '
        Me.TextBox_DeltaH_Hi_cmH2O.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_DeltaH_Hi_cmH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaH_Hi_cmH2O.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaH_Hi_cmH2O.Location = New System.Drawing.Point(606, 318)
        Me.TextBox_DeltaH_Hi_cmH2O.Name = "TextBox_DeltaH_Hi_cmH2O"
        Me.TextBox_DeltaH_Hi_cmH2O.Size = New System.Drawing.Size(44, 21)
        Me.TextBox_DeltaH_Hi_cmH2O.TabIndex = 1441
        Me.TextBox_DeltaH_Hi_cmH2O.Text = "105.5"
        '
        'TextBox_DeltaH_Hi_ADC
        '
        Me.TextBox_DeltaH_Hi_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaH_Hi_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaH_Hi_ADC.Location = New System.Drawing.Point(558, 318)
        Me.TextBox_DeltaH_Hi_ADC.Name = "TextBox_DeltaH_Hi_ADC"
        Me.TextBox_DeltaH_Hi_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_DeltaH_Hi_ADC.TabIndex = 1440
        Me.TextBox_DeltaH_Hi_ADC.Text = "4095"
        '
        'TextBox_DeltaH_Zero_ADC
        '
        Me.TextBox_DeltaH_Zero_ADC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DeltaH_Zero_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaH_Zero_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaH_Zero_ADC.Location = New System.Drawing.Point(558, 344)
        Me.TextBox_DeltaH_Zero_ADC.Name = "TextBox_DeltaH_Zero_ADC"
        Me.TextBox_DeltaH_Zero_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_DeltaH_Zero_ADC.TabIndex = 1438
        Me.TextBox_DeltaH_Zero_ADC.Text = "4095"
        '
        'TextBox_Delta_H
        '
        Me.TextBox_Delta_H.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_Delta_H.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Delta_H.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Delta_H.Location = New System.Drawing.Point(465, 330)
        Me.TextBox_Delta_H.Name = "TextBox_Delta_H"
        Me.TextBox_Delta_H.ReadOnly = True
        Me.TextBox_Delta_H.Size = New System.Drawing.Size(50, 16)
        Me.TextBox_Delta_H.TabIndex = 1435
        Me.TextBox_Delta_H.Text = "1234"
        Me.TextBox_Delta_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_DeltaH_Zero_cmH2O
        '
        Me.TextBox_DeltaH_Zero_cmH2O.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_DeltaH_Zero_cmH2O.Enabled = False
        Me.TextBox_DeltaH_Zero_cmH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaH_Zero_cmH2O.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaH_Zero_cmH2O.Location = New System.Drawing.Point(606, 344)
        Me.TextBox_DeltaH_Zero_cmH2O.Name = "TextBox_DeltaH_Zero_cmH2O"
        Me.TextBox_DeltaH_Zero_cmH2O.Size = New System.Drawing.Size(44, 21)
        Me.TextBox_DeltaH_Zero_cmH2O.TabIndex = 1439
        Me.TextBox_DeltaH_Zero_cmH2O.Text = "0"
        '
        'Button_Delta_H_HI
        '
        Me.Button_Delta_H_HI.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Delta_H_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Delta_H_HI.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Delta_H_HI.Location = New System.Drawing.Point(542, 316)
        Me.Button_Delta_H_HI.Name = "Button_Delta_H_HI"
        Me.Button_Delta_H_HI.Size = New System.Drawing.Size(16, 24)
        Me.Button_Delta_H_HI.TabIndex = 1447
        Me.Button_Delta_H_HI.Text = ">"
        Me.Button_Delta_H_HI.UseVisualStyleBackColor = False
        '
        'Button_Delta_H_LO
        '
        Me.Button_Delta_H_LO.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Delta_H_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Delta_H_LO.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Delta_H_LO.Location = New System.Drawing.Point(542, 344)
        Me.Button_Delta_H_LO.Name = "Button_Delta_H_LO"
        Me.Button_Delta_H_LO.Size = New System.Drawing.Size(16, 24)
        Me.Button_Delta_H_LO.TabIndex = 1446
        Me.Button_Delta_H_LO.Text = ">"
        Me.Button_Delta_H_LO.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(465, 314)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 16)
        Me.Label26.TabIndex = 1436
        Me.Label26.Text = "Value"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(465, 298)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 16)
        Me.Label27.TabIndex = 1437
        Me.Label27.Text = "Current"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.DarkGreen
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(606, 298)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 16)
        Me.Label28.TabIndex = 1433
        Me.Label28.Text = "(0-130 mm)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.DarkGreen
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(526, 298)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 16)
        Me.Label29.TabIndex = 1434
        Me.Label29.Text = "ADC Value"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Honeydew
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(518, 318)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 23)
        Me.Label33.TabIndex = 1444
        Me.Label33.Text = "Hi"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Honeydew
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(506, 340)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 23)
        Me.Label34.TabIndex = 1443
        Me.Label34.Text = "Zero"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_Delta_H
        '
        Me.PictureBox_Delta_H.BackColor = System.Drawing.Color.Honeydew
        Me.PictureBox_Delta_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Delta_H.Location = New System.Drawing.Point(463, 269)
        Me.PictureBox_Delta_H.Name = "PictureBox_Delta_H"
        Me.PictureBox_Delta_H.Size = New System.Drawing.Size(238, 118)
        Me.PictureBox_Delta_H.TabIndex = 1445
        Me.PictureBox_Delta_H.TabStop = False
        '
        'TextBox_User_Assigned_Console_Name
        '
        Me.TextBox_User_Assigned_Console_Name.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_User_Assigned_Console_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_User_Assigned_Console_Name.ForeColor = System.Drawing.Color.Black
        Me.TextBox_User_Assigned_Console_Name.Location = New System.Drawing.Point(229, 512)
        Me.TextBox_User_Assigned_Console_Name.Name = "TextBox_User_Assigned_Console_Name"
        Me.TextBox_User_Assigned_Console_Name.Size = New System.Drawing.Size(472, 21)
        Me.TextBox_User_Assigned_Console_Name.TabIndex = 1431
        Me.TextBox_User_Assigned_Console_Name.Text = "123456789 123456789 123456789 123456789 123456789 123456789 1"
        '
        'TextBox_Baro_mmHg
        '
        Me.TextBox_Baro_mmHg.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Baro_mmHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_mmHg.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Baro_mmHg.Location = New System.Drawing.Point(601, 51)
        Me.TextBox_Baro_mmHg.Name = "TextBox_Baro_mmHg"
        Me.TextBox_Baro_mmHg.Size = New System.Drawing.Size(48, 21)
        Me.TextBox_Baro_mmHg.TabIndex = 1426
        Me.TextBox_Baro_mmHg.Text = "768.0"
        '
        'TextBox_Baro_ADC
        '
        Me.TextBox_Baro_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Baro_ADC.Location = New System.Drawing.Point(553, 51)
        Me.TextBox_Baro_ADC.Name = "TextBox_Baro_ADC"
        Me.TextBox_Baro_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Baro_ADC.TabIndex = 1423
        Me.TextBox_Baro_ADC.Text = "4095"
        '
        'TextBox_Baro
        '
        Me.TextBox_Baro.BackColor = System.Drawing.Color.PowderBlue
        Me.TextBox_Baro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Baro.Location = New System.Drawing.Point(465, 59)
        Me.TextBox_Baro.Name = "TextBox_Baro"
        Me.TextBox_Baro.ReadOnly = True
        Me.TextBox_Baro.Size = New System.Drawing.Size(50, 16)
        Me.TextBox_Baro.TabIndex = 1420
        Me.TextBox_Baro.Text = "1234"
        Me.TextBox_Baro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(464, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(238, 21)
        Me.GroupBox4.TabIndex = 1419
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Barometric Pressure"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.DarkGreen
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(602, 35)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(94, 16)
        Me.Label46.TabIndex = 1424
        Me.Label46.Text = "(350-800 mm)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.PowderBlue
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Olive
        Me.Label63.Location = New System.Drawing.Point(599, 73)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 17)
        Me.Label63.TabIndex = 1430
        Me.Label63.Text = "(xxx.x)"
        '
        'Button_Baro
        '
        Me.Button_Baro.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Baro.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Baro.Location = New System.Drawing.Point(538, 50)
        Me.Button_Baro.Name = "Button_Baro"
        Me.Button_Baro.Size = New System.Drawing.Size(16, 24)
        Me.Button_Baro.TabIndex = 1429
        Me.Button_Baro.Text = ">"
        Me.Button_Baro.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.PowderBlue
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label47.Location = New System.Drawing.Point(654, 48)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 24)
        Me.Label47.TabIndex = 1428
        Me.Label47.Text = "mmHg"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.DarkGreen
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(522, 35)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 16)
        Me.Label48.TabIndex = 1425
        Me.Label48.Text = "ADC Value"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.PowderBlue
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(465, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 16)
        Me.Label49.TabIndex = 1421
        Me.Label49.Text = "Value"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.PowderBlue
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(465, 29)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(50, 16)
        Me.Label51.TabIndex = 1422
        Me.Label51.Text = "Current"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.PowderBlue
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(464, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(237, 72)
        Me.PictureBox1.TabIndex = 1427
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Bisque
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(653, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 23)
        Me.Label6.TabIndex = 1412
        Me.Label6.Text = "mmH20"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Bisque
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Olive
        Me.Label43.Location = New System.Drawing.Point(601, 222)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 16)
        Me.Label43.TabIndex = 1418
        Me.Label43.Text = "(xx.x)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_DeltaP_Hi_cmH2O
        '
        Me.TextBox_DeltaP_Hi_cmH2O.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_DeltaP_Hi_cmH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaP_Hi_cmH2O.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaP_Hi_cmH2O.Location = New System.Drawing.Point(608, 149)
        Me.TextBox_DeltaP_Hi_cmH2O.Name = "TextBox_DeltaP_Hi_cmH2O"
        Me.TextBox_DeltaP_Hi_cmH2O.Size = New System.Drawing.Size(44, 21)
        Me.TextBox_DeltaP_Hi_cmH2O.TabIndex = 1411
        Me.TextBox_DeltaP_Hi_cmH2O.Text = "100"
        '
        'TextBox_DeltaP_Hi_ADC
        '
        Me.TextBox_DeltaP_Hi_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaP_Hi_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaP_Hi_ADC.Location = New System.Drawing.Point(560, 149)
        Me.TextBox_DeltaP_Hi_ADC.Name = "TextBox_DeltaP_Hi_ADC"
        Me.TextBox_DeltaP_Hi_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_DeltaP_Hi_ADC.TabIndex = 1410
        Me.TextBox_DeltaP_Hi_ADC.Text = "4095"
        '
        'TextBox_DeltaP_Lo_ADC
        '
        Me.TextBox_DeltaP_Lo_ADC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DeltaP_Lo_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaP_Lo_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaP_Lo_ADC.Location = New System.Drawing.Point(560, 201)
        Me.TextBox_DeltaP_Lo_ADC.Name = "TextBox_DeltaP_Lo_ADC"
        Me.TextBox_DeltaP_Lo_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_DeltaP_Lo_ADC.TabIndex = 1408
        Me.TextBox_DeltaP_Lo_ADC.Text = "4095"
        '
        'TextBox_Delta_P
        '
        Me.TextBox_Delta_P.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Delta_P.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Delta_P.Location = New System.Drawing.Point(465, 161)
        Me.TextBox_Delta_P.Name = "TextBox_Delta_P"
        Me.TextBox_Delta_P.ReadOnly = True
        Me.TextBox_Delta_P.Size = New System.Drawing.Size(50, 16)
        Me.TextBox_Delta_P.TabIndex = 1405
        Me.TextBox_Delta_P.Text = "1234"
        Me.TextBox_Delta_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_DeltaP_Lo_cmH2O
        '
        Me.TextBox_DeltaP_Lo_cmH2O.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_DeltaP_Lo_cmH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaP_Lo_cmH2O.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaP_Lo_cmH2O.Location = New System.Drawing.Point(608, 201)
        Me.TextBox_DeltaP_Lo_cmH2O.Name = "TextBox_DeltaP_Lo_cmH2O"
        Me.TextBox_DeltaP_Lo_cmH2O.Size = New System.Drawing.Size(44, 21)
        Me.TextBox_DeltaP_Lo_cmH2O.TabIndex = 1409
        Me.TextBox_DeltaP_Lo_cmH2O.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.SandyBrown
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(464, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(238, 21)
        Me.GroupBox2.TabIndex = 1402
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Delta P"
        '
        'Button_Delta_P_HI
        '
        Me.Button_Delta_P_HI.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Delta_P_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Delta_P_HI.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Delta_P_HI.Location = New System.Drawing.Point(544, 148)
        Me.Button_Delta_P_HI.Name = "Button_Delta_P_HI"
        Me.Button_Delta_P_HI.Size = New System.Drawing.Size(16, 24)
        Me.Button_Delta_P_HI.TabIndex = 1417
        Me.Button_Delta_P_HI.Text = ">"
        Me.Button_Delta_P_HI.UseVisualStyleBackColor = False
        '
        'Button_Delta_P_LO
        '
        Me.Button_Delta_P_LO.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Delta_P_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Delta_P_LO.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Delta_P_LO.Location = New System.Drawing.Point(544, 200)
        Me.Button_Delta_P_LO.Name = "Button_Delta_P_LO"
        Me.Button_Delta_P_LO.Size = New System.Drawing.Size(16, 24)
        Me.Button_Delta_P_LO.TabIndex = 1416
        Me.Button_Delta_P_LO.Text = ">"
        Me.Button_Delta_P_LO.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Bisque
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(465, 145)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 16)
        Me.Label24.TabIndex = 1406
        Me.Label24.Text = "Value"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Bisque
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(465, 129)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 16)
        Me.Label30.TabIndex = 1407
        Me.Label30.Text = "Current"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.DarkGreen
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(608, 129)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 16)
        Me.Label40.TabIndex = 1403
        Me.Label40.Text = "(0 +/-130 mm)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.DarkGreen
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(528, 129)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 16)
        Me.Label41.TabIndex = 1404
        Me.Label41.Text = "ADC Value"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Bisque
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(509, 148)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 23)
        Me.Label42.TabIndex = 1414
        Me.Label42.Text = "Pos"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Bisque
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(509, 198)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 23)
        Me.Label45.TabIndex = 1413
        Me.Label45.Text = "Neg"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_Delta_P
        '
        Me.PictureBox_Delta_P.BackColor = System.Drawing.Color.Bisque
        Me.PictureBox_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Delta_P.Location = New System.Drawing.Point(464, 120)
        Me.PictureBox_Delta_P.Name = "PictureBox_Delta_P"
        Me.PictureBox_Delta_P.Size = New System.Drawing.Size(238, 124)
        Me.PictureBox_Delta_P.TabIndex = 1415
        Me.PictureBox_Delta_P.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(775, 254)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 16)
        Me.Label5.TabIndex = 1401
        Me.Label5.Text = "Main"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_Calib_pt_11
        '
        Me.TextBox_Calib_pt_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_11.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_11.Location = New System.Drawing.Point(18, 320)
        Me.TextBox_Calib_pt_11.Name = "TextBox_Calib_pt_11"
        Me.TextBox_Calib_pt_11.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_11.TabIndex = 1399
        Me.TextBox_Calib_pt_11.Text = "1000"
        Me.TextBox_Calib_pt_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Calib_pt_10
        '
        Me.TextBox_Calib_pt_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Calib_pt_10.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Calib_pt_10.Location = New System.Drawing.Point(18, 296)
        Me.TextBox_Calib_pt_10.Name = "TextBox_Calib_pt_10"
        Me.TextBox_Calib_pt_10.Size = New System.Drawing.Size(38, 21)
        Me.TextBox_Calib_pt_10.TabIndex = 1398
        Me.TextBox_Calib_pt_10.Text = "800"
        Me.TextBox_Calib_pt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '

    End Sub

End Class
