Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label_Actual_Dwell_Sec11
        '
        Me.Label_Actual_Dwell_Sec11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec11.Location = New System.Drawing.Point(429, 260)
        Me.Label_Actual_Dwell_Sec11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec11.Name = "Label_Actual_Dwell_Sec11"
        Me.Label_Actual_Dwell_Sec11.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec11.TabIndex = 864
        Me.Label_Actual_Dwell_Sec11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min30
        '
        Me.Label_Actual_Dwell_Min30.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min30.Location = New System.Drawing.Point(379, 754)
        Me.Label_Actual_Dwell_Min30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min30.Name = "Label_Actual_Dwell_Min30"
        Me.Label_Actual_Dwell_Min30.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min30.TabIndex = 883
        Me.Label_Actual_Dwell_Min30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec10
        '
        Me.Label_Actual_Dwell_Sec10.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec10.Location = New System.Drawing.Point(429, 234)
        Me.Label_Actual_Dwell_Sec10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec10.Name = "Label_Actual_Dwell_Sec10"
        Me.Label_Actual_Dwell_Sec10.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec10.TabIndex = 863
        Me.Label_Actual_Dwell_Sec10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp47
        '
        Me.Label_Pre_Dp47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp47.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp47.Location = New System.Drawing.Point(114, 1196)
        Me.Label_Pre_Dp47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp47.Name = "Label_Pre_Dp47"
        Me.Label_Pre_Dp47.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp47.TabIndex = 900
        Me.Label_Pre_Dp47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec9
        '
        Me.Label_Actual_Dwell_Sec9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec9.Location = New System.Drawing.Point(429, 208)
        Me.Label_Actual_Dwell_Sec9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec9.Name = "Label_Actual_Dwell_Sec9"
        Me.Label_Actual_Dwell_Sec9.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec9.TabIndex = 862
        Me.Label_Actual_Dwell_Sec9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min29
        '
        Me.Label_Actual_Dwell_Min29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min29.Location = New System.Drawing.Point(379, 728)
        Me.Label_Actual_Dwell_Min29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min29.Name = "Label_Actual_Dwell_Min29"
        Me.Label_Actual_Dwell_Min29.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min29.TabIndex = 882
        Me.Label_Actual_Dwell_Min29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec8
        '
        Me.Label_Actual_Dwell_Sec8.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec8.Location = New System.Drawing.Point(429, 182)
        Me.Label_Actual_Dwell_Sec8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec8.Name = "Label_Actual_Dwell_Sec8"
        Me.Label_Actual_Dwell_Sec8.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec8.TabIndex = 861
        Me.Label_Actual_Dwell_Sec8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp39
        '
        Me.Label_Actual_Dp39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp39.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp39.Location = New System.Drawing.Point(329, 988)
        Me.Label_Actual_Dp39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp39.Name = "Label_Actual_Dp39"
        Me.Label_Actual_Dp39.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp39.TabIndex = 892
        Me.Label_Actual_Dp39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec7
        '
        Me.Label_Actual_Dwell_Sec7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec7.Location = New System.Drawing.Point(429, 156)
        Me.Label_Actual_Dwell_Sec7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec7.Name = "Label_Actual_Dwell_Sec7"
        Me.Label_Actual_Dwell_Sec7.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec7.TabIndex = 860
        Me.Label_Actual_Dwell_Sec7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min28
        '
        Me.Label_Actual_Dwell_Min28.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min28.Location = New System.Drawing.Point(379, 702)
        Me.Label_Actual_Dwell_Min28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min28.Name = "Label_Actual_Dwell_Min28"
        Me.Label_Actual_Dwell_Min28.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min28.TabIndex = 881
        Me.Label_Actual_Dwell_Min28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec6
        '
        Me.Label_Actual_Dwell_Sec6.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec6.Location = New System.Drawing.Point(429, 130)
        Me.Label_Actual_Dwell_Sec6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec6.Name = "Label_Actual_Dwell_Sec6"
        Me.Label_Actual_Dwell_Sec6.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec6.TabIndex = 859
        Me.Label_Actual_Dwell_Sec6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp44
        '
        Me.Label_Pre_Temp44.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp44.Location = New System.Drawing.Point(274, 1118)
        Me.Label_Pre_Temp44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp44.Name = "Label_Pre_Temp44"
        Me.Label_Pre_Temp44.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp44.TabIndex = 897
        Me.Label_Pre_Temp44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec5
        '
        Me.Label_Actual_Dwell_Sec5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec5.Location = New System.Drawing.Point(429, 104)
        Me.Label_Actual_Dwell_Sec5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec5.Name = "Label_Actual_Dwell_Sec5"
        Me.Label_Actual_Dwell_Sec5.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec5.TabIndex = 858
        Me.Label_Actual_Dwell_Sec5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min27
        '
        Me.Label_Actual_Dwell_Min27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min27.Location = New System.Drawing.Point(379, 676)
        Me.Label_Actual_Dwell_Min27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min27.Name = "Label_Actual_Dwell_Min27"
        Me.Label_Actual_Dwell_Min27.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min27.TabIndex = 880
        Me.Label_Actual_Dwell_Min27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec4
        '
        Me.Label_Actual_Dwell_Sec4.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec4.Location = New System.Drawing.Point(429, 78)
        Me.Label_Actual_Dwell_Sec4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec4.Name = "Label_Actual_Dwell_Sec4"
        Me.Label_Actual_Dwell_Sec4.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec4.TabIndex = 857
        Me.Label_Actual_Dwell_Sec4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp38
        '
        Me.Label_Actual_Dp38.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp38.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp38.Location = New System.Drawing.Point(329, 962)
        Me.Label_Actual_Dp38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp38.Name = "Label_Actual_Dp38"
        Me.Label_Actual_Dp38.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp38.TabIndex = 891
        Me.Label_Actual_Dp38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec3
        '
        Me.Label_Actual_Dwell_Sec3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec3.Location = New System.Drawing.Point(429, 52)
        Me.Label_Actual_Dwell_Sec3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec3.Name = "Label_Actual_Dwell_Sec3"
        Me.Label_Actual_Dwell_Sec3.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec3.TabIndex = 856
        Me.Label_Actual_Dwell_Sec3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min26
        '
        Me.Label_Actual_Dwell_Min26.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min26.Location = New System.Drawing.Point(379, 650)
        Me.Label_Actual_Dwell_Min26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min26.Name = "Label_Actual_Dwell_Min26"
        Me.Label_Actual_Dwell_Min26.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min26.TabIndex = 879
        Me.Label_Actual_Dwell_Min26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec2
        '
        Me.Label_Actual_Dwell_Sec2.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec2.Location = New System.Drawing.Point(429, 26)
        Me.Label_Actual_Dwell_Sec2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec2.Name = "Label_Actual_Dwell_Sec2"
        Me.Label_Actual_Dwell_Sec2.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec2.TabIndex = 855
        Me.Label_Actual_Dwell_Sec2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT48
        '
        Me.Label_POINT48.BackColor = System.Drawing.Color.White
        Me.Label_POINT48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT48.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT48.Location = New System.Drawing.Point(78, 1222)
        Me.Label_POINT48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT48.Name = "Label_POINT48"
        Me.Label_POINT48.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT48.TabIndex = 901
        Me.Label_POINT48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min25
        '
        Me.Label_Actual_Dwell_Min25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min25.Location = New System.Drawing.Point(379, 624)
        Me.Label_Actual_Dwell_Min25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min25.Name = "Label_Actual_Dwell_Min25"
        Me.Label_Actual_Dwell_Min25.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min25.TabIndex = 878
        Me.Label_Actual_Dwell_Min25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp37
        '
        Me.Label_Actual_Dp37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp37.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp37.Location = New System.Drawing.Point(329, 936)
        Me.Label_Actual_Dp37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp37.Name = "Label_Actual_Dp37"
        Me.Label_Actual_Dp37.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp37.TabIndex = 890
        Me.Label_Actual_Dp37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min24
        '
        Me.Label_Actual_Dwell_Min24.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min24.Location = New System.Drawing.Point(379, 598)
        Me.Label_Actual_Dwell_Min24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min24.Name = "Label_Actual_Dwell_Min24"
        Me.Label_Actual_Dwell_Min24.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min24.TabIndex = 877
        Me.Label_Actual_Dwell_Min24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp43
        '
        Me.Label_Pre_Temp43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp43.Location = New System.Drawing.Point(274, 1092)
        Me.Label_Pre_Temp43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp43.Name = "Label_Pre_Temp43"
        Me.Label_Pre_Temp43.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp43.TabIndex = 896
        Me.Label_Pre_Temp43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min23
        '
        Me.Label_Actual_Dwell_Min23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min23.Location = New System.Drawing.Point(379, 572)
        Me.Label_Actual_Dwell_Min23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min23.Name = "Label_Actual_Dwell_Min23"
        Me.Label_Actual_Dwell_Min23.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min23.TabIndex = 876
        Me.Label_Actual_Dwell_Min23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp36
        '
        Me.Label_Actual_Dp36.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp36.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp36.Location = New System.Drawing.Point(329, 910)
        Me.Label_Actual_Dp36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp36.Name = "Label_Actual_Dp36"
        Me.Label_Actual_Dp36.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp36.TabIndex = 889
        Me.Label_Actual_Dp36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min22
        '
        Me.Label_Actual_Dwell_Min22.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min22.Location = New System.Drawing.Point(379, 546)
        Me.Label_Actual_Dwell_Min22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min22.Name = "Label_Actual_Dwell_Min22"
        Me.Label_Actual_Dwell_Min22.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min22.TabIndex = 875
        Me.Label_Actual_Dwell_Min22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp46
        '
        Me.Label_Pre_Dp46.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp46.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp46.Location = New System.Drawing.Point(114, 1170)
        Me.Label_Pre_Dp46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp46.Name = "Label_Pre_Dp46"
        Me.Label_Pre_Dp46.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp46.TabIndex = 899
        Me.Label_Pre_Dp46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min21
        '
        Me.Label_Actual_Dwell_Min21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min21.Location = New System.Drawing.Point(379, 520)
        Me.Label_Actual_Dwell_Min21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min21.Name = "Label_Actual_Dwell_Min21"
        Me.Label_Actual_Dwell_Min21.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min21.TabIndex = 874
        Me.Label_Actual_Dwell_Min21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp35
        '
        Me.Label_Actual_Dp35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp35.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp35.Location = New System.Drawing.Point(329, 884)
        Me.Label_Actual_Dp35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp35.Name = "Label_Actual_Dp35"
        Me.Label_Actual_Dp35.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp35.TabIndex = 888
        Me.Label_Actual_Dp35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min20
        '
        Me.Label_Actual_Dwell_Min20.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min20.Location = New System.Drawing.Point(379, 494)
        Me.Label_Actual_Dwell_Min20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min20.Name = "Label_Actual_Dwell_Min20"
        Me.Label_Actual_Dwell_Min20.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min20.TabIndex = 873
        Me.Label_Actual_Dwell_Min20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp42
        '
        Me.Label_Pre_Temp42.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp42.Location = New System.Drawing.Point(274, 1066)
        Me.Label_Pre_Temp42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp42.Name = "Label_Pre_Temp42"
        Me.Label_Pre_Temp42.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp42.TabIndex = 895
        Me.Label_Pre_Temp42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min19
        '
        Me.Label_Actual_Dwell_Min19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min19.Location = New System.Drawing.Point(379, 468)
        Me.Label_Actual_Dwell_Min19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min19.Name = "Label_Actual_Dwell_Min19"
        Me.Label_Actual_Dwell_Min19.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min19.TabIndex = 872
        Me.Label_Actual_Dwell_Min19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp34
        '
        Me.Label_Actual_Dp34.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp34.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp34.Location = New System.Drawing.Point(329, 858)
        Me.Label_Actual_Dp34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp34.Name = "Label_Actual_Dp34"
        Me.Label_Actual_Dp34.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp34.TabIndex = 887
        Me.Label_Actual_Dp34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min18
        '
        Me.Label_Actual_Dwell_Min18.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min18.Location = New System.Drawing.Point(379, 442)
        Me.Label_Actual_Dwell_Min18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min18.Name = "Label_Actual_Dwell_Min18"
        Me.Label_Actual_Dwell_Min18.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min18.TabIndex = 871
        Me.Label_Actual_Dwell_Min18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min17
        '
        Me.Label_Actual_Dwell_Min17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min17.Location = New System.Drawing.Point(379, 416)
        Me.Label_Actual_Dwell_Min17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min17.Name = "Label_Actual_Dwell_Min17"
        Me.Label_Actual_Dwell_Min17.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min17.TabIndex = 870
        Me.Label_Actual_Dwell_Min17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp33
        '
        Me.Label_Actual_Dp33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp33.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp33.Location = New System.Drawing.Point(329, 832)
        Me.Label_Actual_Dp33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp33.Name = "Label_Actual_Dp33"
        Me.Label_Actual_Dp33.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp33.TabIndex = 886
        Me.Label_Actual_Dp33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min16
        '
        Me.Label_Actual_Dwell_Min16.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min16.Location = New System.Drawing.Point(379, 390)
        Me.Label_Actual_Dwell_Min16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min16.Name = "Label_Actual_Dwell_Min16"
        Me.Label_Actual_Dwell_Min16.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min16.TabIndex = 869
        Me.Label_Actual_Dwell_Min16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp41
        '
        Me.Label_Pre_Temp41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp41.Location = New System.Drawing.Point(274, 1040)
        Me.Label_Pre_Temp41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp41.Name = "Label_Pre_Temp41"
        Me.Label_Pre_Temp41.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp41.TabIndex = 894
        Me.Label_Pre_Temp41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min15
        '
        Me.Label_Actual_Dwell_Min15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min15.Location = New System.Drawing.Point(379, 364)
        Me.Label_Actual_Dwell_Min15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min15.Name = "Label_Actual_Dwell_Min15"
        Me.Label_Actual_Dwell_Min15.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min15.TabIndex = 868
        Me.Label_Actual_Dwell_Min15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp32
        '
        Me.Label_Actual_Dp32.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp32.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp32.Location = New System.Drawing.Point(329, 806)
        Me.Label_Actual_Dp32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp32.Name = "Label_Actual_Dp32"
        Me.Label_Actual_Dp32.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp32.TabIndex = 885
        Me.Label_Actual_Dp32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min14
        '
        Me.Label_Actual_Dwell_Min14.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min14.Location = New System.Drawing.Point(379, 338)
        Me.Label_Actual_Dwell_Min14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min14.Name = "Label_Actual_Dwell_Min14"
        Me.Label_Actual_Dwell_Min14.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min14.TabIndex = 867
        Me.Label_Actual_Dwell_Min14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp45
        '
        Me.Label_Pre_Dp45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp45.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp45.Location = New System.Drawing.Point(114, 1144)
        Me.Label_Pre_Dp45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp45.Name = "Label_Pre_Dp45"
        Me.Label_Pre_Dp45.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp45.TabIndex = 898
        Me.Label_Pre_Dp45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min13
        '
        Me.Label_Actual_Dwell_Min13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min13.Location = New System.Drawing.Point(379, 312)
        Me.Label_Actual_Dwell_Min13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min13.Name = "Label_Actual_Dwell_Min13"
        Me.Label_Actual_Dwell_Min13.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min13.TabIndex = 866
        Me.Label_Actual_Dwell_Min13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp31
        '
        Me.Label_Actual_Dp31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp31.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp31.Location = New System.Drawing.Point(329, 780)
        Me.Label_Actual_Dp31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp31.Name = "Label_Actual_Dp31"
        Me.Label_Actual_Dp31.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp31.TabIndex = 884
        Me.Label_Actual_Dp31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min12
        '
        Me.Label_Actual_Dwell_Min12.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min12.Location = New System.Drawing.Point(379, 286)
        Me.Label_Actual_Dwell_Min12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min12.Name = "Label_Actual_Dwell_Min12"
        Me.Label_Actual_Dwell_Min12.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min12.TabIndex = 865
        Me.Label_Actual_Dwell_Min12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp40
        '
        Me.Label_Pre_Temp40.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp40.Location = New System.Drawing.Point(274, 1014)
        Me.Label_Pre_Temp40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp40.Name = "Label_Pre_Temp40"
        Me.Label_Pre_Temp40.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp40.TabIndex = 893
        Me.Label_Pre_Temp40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min11
        '
        Me.Label_Actual_Dwell_Min11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min11.Location = New System.Drawing.Point(379, 260)
        Me.Label_Actual_Dwell_Min11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min11.Name = "Label_Actual_Dwell_Min11"
        Me.Label_Actual_Dwell_Min11.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min11.TabIndex = 864
        Me.Label_Actual_Dwell_Min11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp30
        '
        Me.Label_Actual_Dp30.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp30.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp30.Location = New System.Drawing.Point(329, 754)
        Me.Label_Actual_Dp30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp30.Name = "Label_Actual_Dp30"
        Me.Label_Actual_Dp30.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp30.TabIndex = 883
        Me.Label_Actual_Dp30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min10
        '
        Me.Label_Actual_Dwell_Min10.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min10.Location = New System.Drawing.Point(379, 234)
        Me.Label_Actual_Dwell_Min10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min10.Name = "Label_Actual_Dwell_Min10"
        Me.Label_Actual_Dwell_Min10.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min10.TabIndex = 863
        Me.Label_Actual_Dwell_Min10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT47
        '
        Me.Label_POINT47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT47.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT47.Location = New System.Drawing.Point(78, 1196)
        Me.Label_POINT47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT47.Name = "Label_POINT47"
        Me.Label_POINT47.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT47.TabIndex = 900
        Me.Label_POINT47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min9
        '
        Me.Label_Actual_Dwell_Min9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min9.Location = New System.Drawing.Point(379, 208)
        Me.Label_Actual_Dwell_Min9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min9.Name = "Label_Actual_Dwell_Min9"
        Me.Label_Actual_Dwell_Min9.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min9.TabIndex = 862
        Me.Label_Actual_Dwell_Min9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp29
        '
        Me.Label_Actual_Dp29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp29.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp29.Location = New System.Drawing.Point(329, 728)
        Me.Label_Actual_Dp29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp29.Name = "Label_Actual_Dp29"
        Me.Label_Actual_Dp29.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp29.TabIndex = 882
        Me.Label_Actual_Dp29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min8
        '
        Me.Label_Actual_Dwell_Min8.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min8.Location = New System.Drawing.Point(379, 182)
        Me.Label_Actual_Dwell_Min8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min8.Name = "Label_Actual_Dwell_Min8"
        Me.Label_Actual_Dwell_Min8.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min8.TabIndex = 861
        Me.Label_Actual_Dwell_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp44
        '
        Me.Label_Pre_Dp44.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp44.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp44.Location = New System.Drawing.Point(114, 1118)
        Me.Label_Pre_Dp44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp44.Name = "Label_Pre_Dp44"
        Me.Label_Pre_Dp44.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp44.TabIndex = 897
        Me.Label_Pre_Dp44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min7
        '
        Me.Label_Actual_Dwell_Min7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub

End Class
