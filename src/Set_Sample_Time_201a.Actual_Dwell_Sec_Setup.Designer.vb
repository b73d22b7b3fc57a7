Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label_Actual_Dwell_Sec32
        '
        Me.Label_Actual_Dwell_Sec32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec32.Location = New System.Drawing.Point(429, 806)
        Me.Label_Actual_Dwell_Sec32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec32.Name = "Label_Actual_Dwell_Sec32"
        Me.Label_Actual_Dwell_Sec32.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec32.TabIndex = 885
        Me.Label_Actual_Dwell_Sec32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp14
        '
        Me.Label_Actual_Temp14.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp14.Location = New System.Drawing.Point(459, 338)
        Me.Label_Actual_Temp14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp14.Name = "Label_Actual_Temp14"
        Me.Label_Actual_Temp14.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp14.TabIndex = 867
        Me.Label_Actual_Temp14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp45
        '
        Me.Label_Actual_Dp45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp45.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp45.Location = New System.Drawing.Point(329, 1144)
        Me.Label_Actual_Dp45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp45.Name = "Label_Actual_Dp45"
        Me.Label_Actual_Dp45.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp45.TabIndex = 898
        Me.Label_Actual_Dp45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp13
        '
        Me.Label_Actual_Temp13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp13.Location = New System.Drawing.Point(459, 312)
        Me.Label_Actual_Temp13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp13.Name = "Label_Actual_Temp13"
        Me.Label_Actual_Temp13.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp13.TabIndex = 866
        Me.Label_Actual_Temp13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec31
        '
        Me.Label_Actual_Dwell_Sec31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec31.Location = New System.Drawing.Point(429, 780)
        Me.Label_Actual_Dwell_Sec31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec31.Name = "Label_Actual_Dwell_Sec31"
        Me.Label_Actual_Dwell_Sec31.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec31.TabIndex = 884
        Me.Label_Actual_Dwell_Sec31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp12
        '
        Me.Label_Actual_Temp12.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp12.Location = New System.Drawing.Point(459, 286)
        Me.Label_Actual_Temp12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp12.Name = "Label_Actual_Temp12"
        Me.Label_Actual_Temp12.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp12.TabIndex = 865
        Me.Label_Actual_Temp12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min40
        '
        Me.Label_Actual_Dwell_Min40.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min40.Location = New System.Drawing.Point(379, 1014)
        Me.Label_Actual_Dwell_Min40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min40.Name = "Label_Actual_Dwell_Min40"
        Me.Label_Actual_Dwell_Min40.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min40.TabIndex = 893
        Me.Label_Actual_Dwell_Min40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp11
        '
        Me.Label_Actual_Temp11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp11.Location = New System.Drawing.Point(459, 260)
        Me.Label_Actual_Temp11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp11.Name = "Label_Actual_Temp11"
        Me.Label_Actual_Temp11.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp11.TabIndex = 864
        Me.Label_Actual_Temp11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec30
        '
        Me.Label_Actual_Dwell_Sec30.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec30.Location = New System.Drawing.Point(429, 754)
        Me.Label_Actual_Dwell_Sec30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec30.Name = "Label_Actual_Dwell_Sec30"
        Me.Label_Actual_Dwell_Sec30.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec30.TabIndex = 883
        Me.Label_Actual_Dwell_Sec30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp10
        '
        Me.Label_Actual_Temp10.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp10.Location = New System.Drawing.Point(459, 234)
        Me.Label_Actual_Temp10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp10.Name = "Label_Actual_Temp10"
        Me.Label_Actual_Temp10.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp10.TabIndex = 863
        Me.Label_Actual_Temp10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp47
        '
        Me.Label_Pre_Temp47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp47.Location = New System.Drawing.Point(274, 1196)
        Me.Label_Pre_Temp47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp47.Name = "Label_Pre_Temp47"
        Me.Label_Pre_Temp47.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp47.TabIndex = 900
        Me.Label_Pre_Temp47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp9
        '
        Me.Label_Actual_Temp9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp9.Location = New System.Drawing.Point(459, 208)
        Me.Label_Actual_Temp9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp9.Name = "Label_Actual_Temp9"
        Me.Label_Actual_Temp9.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp9.TabIndex = 862
        Me.Label_Actual_Temp9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec29
        '
        Me.Label_Actual_Dwell_Sec29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec29.Location = New System.Drawing.Point(429, 728)
        Me.Label_Actual_Dwell_Sec29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec29.Name = "Label_Actual_Dwell_Sec29"
        Me.Label_Actual_Dwell_Sec29.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec29.TabIndex = 882
        Me.Label_Actual_Dwell_Sec29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp8
        '
        Me.Label_Actual_Temp8.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp8.Location = New System.Drawing.Point(459, 182)
        Me.Label_Actual_Temp8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp8.Name = "Label_Actual_Temp8"
        Me.Label_Actual_Temp8.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp8.TabIndex = 861
        Me.Label_Actual_Temp8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min39
        '
        Me.Label_Actual_Dwell_Min39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min39.Location = New System.Drawing.Point(379, 988)
        Me.Label_Actual_Dwell_Min39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min39.Name = "Label_Actual_Dwell_Min39"
        Me.Label_Actual_Dwell_Min39.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min39.TabIndex = 892
        Me.Label_Actual_Dwell_Min39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp7
        '
        Me.Label_Actual_Temp7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp7.Location = New System.Drawing.Point(459, 156)
        Me.Label_Actual_Temp7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp7.Name = "Label_Actual_Temp7"
        Me.Label_Actual_Temp7.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp7.TabIndex = 860
        Me.Label_Actual_Temp7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec28
        '
        Me.Label_Actual_Dwell_Sec28.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec28.Location = New System.Drawing.Point(429, 702)
        Me.Label_Actual_Dwell_Sec28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec28.Name = "Label_Actual_Dwell_Sec28"
        Me.Label_Actual_Dwell_Sec28.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec28.TabIndex = 881
        Me.Label_Actual_Dwell_Sec28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp6
        '
        Me.Label_Actual_Temp6.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp6.Location = New System.Drawing.Point(459, 130)
        Me.Label_Actual_Temp6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp6.Name = "Label_Actual_Temp6"
        Me.Label_Actual_Temp6.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp6.TabIndex = 859
        Me.Label_Actual_Temp6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp44
        '
        Me.Label_Actual_Dp44.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp44.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp44.Location = New System.Drawing.Point(329, 1118)
        Me.Label_Actual_Dp44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp44.Name = "Label_Actual_Dp44"
        Me.Label_Actual_Dp44.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp44.TabIndex = 897
        Me.Label_Actual_Dp44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp5
        '
        Me.Label_Actual_Temp5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp5.Location = New System.Drawing.Point(459, 104)
        Me.Label_Actual_Temp5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp5.Name = "Label_Actual_Temp5"
        Me.Label_Actual_Temp5.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp5.TabIndex = 858
        Me.Label_Actual_Temp5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec27
        '
        Me.Label_Actual_Dwell_Sec27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec27.Location = New System.Drawing.Point(429, 676)
        Me.Label_Actual_Dwell_Sec27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec27.Name = "Label_Actual_Dwell_Sec27"
        Me.Label_Actual_Dwell_Sec27.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec27.TabIndex = 880
        Me.Label_Actual_Dwell_Sec27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp4
        '
        Me.Label_Actual_Temp4.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp4.Location = New System.Drawing.Point(459, 78)
        Me.Label_Actual_Temp4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp4.Name = "Label_Actual_Temp4"
        Me.Label_Actual_Temp4.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp4.TabIndex = 857
        Me.Label_Actual_Temp4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min38
        '
        Me.Label_Actual_Dwell_Min38.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min38.Location = New System.Drawing.Point(379, 962)
        Me.Label_Actual_Dwell_Min38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min38.Name = "Label_Actual_Dwell_Min38"
        Me.Label_Actual_Dwell_Min38.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min38.TabIndex = 891
        Me.Label_Actual_Dwell_Min38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp3
        '
        Me.Label_Actual_Temp3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp3.Location = New System.Drawing.Point(459, 52)
        Me.Label_Actual_Temp3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp3.Name = "Label_Actual_Temp3"
        Me.Label_Actual_Temp3.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp3.TabIndex = 856
        Me.Label_Actual_Temp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec26
        '
        Me.Label_Actual_Dwell_Sec26.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec26.Location = New System.Drawing.Point(429, 650)
        Me.Label_Actual_Dwell_Sec26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec26.Name = "Label_Actual_Dwell_Sec26"
        Me.Label_Actual_Dwell_Sec26.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec26.TabIndex = 879
        Me.Label_Actual_Dwell_Sec26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp2
        '
        Me.Label_Actual_Temp2.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp2.Location = New System.Drawing.Point(459, 26)
        Me.Label_Actual_Temp2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp2.Name = "Label_Actual_Temp2"
        Me.Label_Actual_Temp2.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp2.TabIndex = 855
        Me.Label_Actual_Temp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp48
        '
        Me.Label_Pre_Dp48.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp48.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp48.Location = New System.Drawing.Point(114, 1222)
        Me.Label_Pre_Dp48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp48.Name = "Label_Pre_Dp48"
        Me.Label_Pre_Dp48.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp48.TabIndex = 901
        Me.Label_Pre_Dp48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec25
        '
        Me.Label_Actual_Dwell_Sec25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec25.Location = New System.Drawing.Point(429, 624)
        Me.Label_Actual_Dwell_Sec25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec25.Name = "Label_Actual_Dwell_Sec25"
        Me.Label_Actual_Dwell_Sec25.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec25.TabIndex = 878
        Me.Label_Actual_Dwell_Sec25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min37
        '
        Me.Label_Actual_Dwell_Min37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min37.Location = New System.Drawing.Point(379, 936)
        Me.Label_Actual_Dwell_Min37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min37.Name = "Label_Actual_Dwell_Min37"
        Me.Label_Actual_Dwell_Min37.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min37.TabIndex = 890
        Me.Label_Actual_Dwell_Min37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec24
        '
        Me.Label_Actual_Dwell_Sec24.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec24.Location = New System.Drawing.Point(429, 598)
        Me.Label_Actual_Dwell_Sec24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec24.Name = "Label_Actual_Dwell_Sec24"
        Me.Label_Actual_Dwell_Sec24.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec24.TabIndex = 877
        Me.Label_Actual_Dwell_Sec24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp43
        '
        Me.Label_Actual_Dp43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp43.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp43.Location = New System.Drawing.Point(329, 1092)
        Me.Label_Actual_Dp43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp43.Name = "Label_Actual_Dp43"
        Me.Label_Actual_Dp43.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp43.TabIndex = 896
        Me.Label_Actual_Dp43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec23
        '
        Me.Label_Actual_Dwell_Sec23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec23.Location = New System.Drawing.Point(429, 572)
        Me.Label_Actual_Dwell_Sec23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec23.Name = "Label_Actual_Dwell_Sec23"
        Me.Label_Actual_Dwell_Sec23.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec23.TabIndex = 876
        Me.Label_Actual_Dwell_Sec23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min36
        '
        Me.Label_Actual_Dwell_Min36.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min36.Location = New System.Drawing.Point(379, 910)
        Me.Label_Actual_Dwell_Min36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min36.Name = "Label_Actual_Dwell_Min36"
        Me.Label_Actual_Dwell_Min36.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min36.TabIndex = 889
        Me.Label_Actual_Dwell_Min36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec22
        '
        Me.Label_Actual_Dwell_Sec22.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec22.Location = New System.Drawing.Point(429, 546)
        Me.Label_Actual_Dwell_Sec22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec22.Name = "Label_Actual_Dwell_Sec22"
        Me.Label_Actual_Dwell_Sec22.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec22.TabIndex = 875
        Me.Label_Actual_Dwell_Sec22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp46
        '
        Me.Label_Pre_Temp46.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp46.Location = New System.Drawing.Point(274, 1170)
        Me.Label_Pre_Temp46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp46.Name = "Label_Pre_Temp46"
        Me.Label_Pre_Temp46.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp46.TabIndex = 899
        Me.Label_Pre_Temp46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec21
        '
        Me.Label_Actual_Dwell_Sec21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec21.Location = New System.Drawing.Point(429, 520)
        Me.Label_Actual_Dwell_Sec21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec21.Name = "Label_Actual_Dwell_Sec21"
        Me.Label_Actual_Dwell_Sec21.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec21.TabIndex = 874
        Me.Label_Actual_Dwell_Sec21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min35
        '
        Me.Label_Actual_Dwell_Min35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min35.Location = New System.Drawing.Point(379, 884)
        Me.Label_Actual_Dwell_Min35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min35.Name = "Label_Actual_Dwell_Min35"
        Me.Label_Actual_Dwell_Min35.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min35.TabIndex = 888
        Me.Label_Actual_Dwell_Min35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec20
        '
        Me.Label_Actual_Dwell_Sec20.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec20.Location = New System.Drawing.Point(429, 494)
        Me.Label_Actual_Dwell_Sec20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec20.Name = "Label_Actual_Dwell_Sec20"
        Me.Label_Actual_Dwell_Sec20.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec20.TabIndex = 873
        Me.Label_Actual_Dwell_Sec20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp42
        '
        Me.Label_Actual_Dp42.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp42.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp42.Location = New System.Drawing.Point(329, 1066)
        Me.Label_Actual_Dp42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp42.Name = "Label_Actual_Dp42"
        Me.Label_Actual_Dp42.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp42.TabIndex = 895
        Me.Label_Actual_Dp42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec19
        '
        Me.Label_Actual_Dwell_Sec19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec19.Location = New System.Drawing.Point(429, 468)
        Me.Label_Actual_Dwell_Sec19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec19.Name = "Label_Actual_Dwell_Sec19"
        Me.Label_Actual_Dwell_Sec19.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec19.TabIndex = 872
        Me.Label_Actual_Dwell_Sec19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min34
        '
        Me.Label_Actual_Dwell_Min34.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min34.Location = New System.Drawing.Point(379, 858)
        Me.Label_Actual_Dwell_Min34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min34.Name = "Label_Actual_Dwell_Min34"
        Me.Label_Actual_Dwell_Min34.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min34.TabIndex = 887
        Me.Label_Actual_Dwell_Min34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec18
        '
        Me.Label_Actual_Dwell_Sec18.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec18.Location = New System.Drawing.Point(429, 442)
        Me.Label_Actual_Dwell_Sec18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec18.Name = "Label_Actual_Dwell_Sec18"
        Me.Label_Actual_Dwell_Sec18.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec18.TabIndex = 871
        Me.Label_Actual_Dwell_Sec18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT49
        '
        Me.Label_PORT49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT49.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT49.Location = New System.Drawing.Point(42, 1248)
        Me.Label_PORT49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT49.Name = "Label_PORT49"
        Me.Label_PORT49.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT49.TabIndex = 902
        Me.Label_PORT49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec17
        '
        Me.Label_Actual_Dwell_Sec17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec17.Location = New System.Drawing.Point(429, 416)
        Me.Label_Actual_Dwell_Sec17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec17.Name = "Label_Actual_Dwell_Sec17"
        Me.Label_Actual_Dwell_Sec17.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec17.TabIndex = 870
        Me.Label_Actual_Dwell_Sec17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min33
        '
        Me.Label_Actual_Dwell_Min33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min33.Location = New System.Drawing.Point(379, 832)
        Me.Label_Actual_Dwell_Min33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min33.Name = "Label_Actual_Dwell_Min33"
        Me.Label_Actual_Dwell_Min33.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min33.TabIndex = 886
        Me.Label_Actual_Dwell_Min33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec16
        '
        Me.Label_Actual_Dwell_Sec16.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec16.Location = New System.Drawing.Point(429, 390)
        Me.Label_Actual_Dwell_Sec16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec16.Name = "Label_Actual_Dwell_Sec16"
        Me.Label_Actual_Dwell_Sec16.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec16.TabIndex = 869
        Me.Label_Actual_Dwell_Sec16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp41
        '
        Me.Label_Actual_Dp41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp41.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp41.Location = New System.Drawing.Point(329, 1040)
        Me.Label_Actual_Dp41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp41.Name = "Label_Actual_Dp41"
        Me.Label_Actual_Dp41.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp41.TabIndex = 894
        Me.Label_Actual_Dp41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec15
        '
        Me.Label_Actual_Dwell_Sec15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec15.Location = New System.Drawing.Point(429, 364)
        Me.Label_Actual_Dwell_Sec15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec15.Name = "Label_Actual_Dwell_Sec15"
        Me.Label_Actual_Dwell_Sec15.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec15.TabIndex = 868
        Me.Label_Actual_Dwell_Sec15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min32
        '
        Me.Label_Actual_Dwell_Min32.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min32.Location = New System.Drawing.Point(379, 806)
        Me.Label_Actual_Dwell_Min32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min32.Name = "Label_Actual_Dwell_Min32"
        Me.Label_Actual_Dwell_Min32.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min32.TabIndex = 885
        Me.Label_Actual_Dwell_Min32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec14
        '
        Me.Label_Actual_Dwell_Sec14.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec14.Location = New System.Drawing.Point(429, 338)
        Me.Label_Actual_Dwell_Sec14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec14.Name = "Label_Actual_Dwell_Sec14"
        Me.Label_Actual_Dwell_Sec14.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec14.TabIndex = 867
        Me.Label_Actual_Dwell_Sec14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp45
        '
        Me.Label_Pre_Temp45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp45.Location = New System.Drawing.Point(274, 1144)
        Me.Label_Pre_Temp45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp45.Name = "Label_Pre_Temp45"
        Me.Label_Pre_Temp45.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp45.TabIndex = 898
        Me.Label_Pre_Temp45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec13
        '
        Me.Label_Actual_Dwell_Sec13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec13.Location = New System.Drawing.Point(429, 312)
        Me.Label_Actual_Dwell_Sec13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec13.Name = "Label_Actual_Dwell_Sec13"
        Me.Label_Actual_Dwell_Sec13.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec13.TabIndex = 866
        Me.Label_Actual_Dwell_Sec13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min31
        '
        Me.Label_Actual_Dwell_Min31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min31.Location = New System.Drawing.Point(379, 780)
        Me.Label_Actual_Dwell_Min31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min31.Name = "Label_Actual_Dwell_Min31"
        Me.Label_Actual_Dwell_Min31.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min31.TabIndex = 884
        Me.Label_Actual_Dwell_Min31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec12
        '
        Me.Label_Actual_Dwell_Sec12.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec12.Location = New System.Drawing.Point(429, 286)
        Me.Label_Actual_Dwell_Sec12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec12.Name = "Label_Actual_Dwell_Sec12"
        Me.Label_Actual_Dwell_Sec12.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec12.TabIndex = 865
        Me.Label_Actual_Dwell_Sec12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp40
        '
        Me.Label_Actual_Dp40.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp40.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp40.Location = New System.Drawing.Point(329, 1014)
        Me.Label_Actual_Dp40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp40.Name = "Label_Actual_Dp40"
        Me.Label_Actual_Dp40.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp40.TabIndex = 893
        Me.Label_Actual_Dp40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec11
        '
        Me.Label_Actual_Dwell_Sec11.BackColor = System.Drawing.Color.Honeydew

    End Sub

End Class
